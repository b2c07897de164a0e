''' <summary>
''' Drives the main form's wizard as a user would, on PDFs written by MakePdf, and checks the output
''' files and dialogs a conversion produces. Each test reaches the location page through
''' WalkToLocation or Convert, sets the output path in TextEdit2 and presses Next. It then pumps
''' messages with PumpUntil so that the conversion's completion can run on the test thread.
''' DialogAnswer objects answer the form's message boxes and keep their caption and text, and Quit
''' closes the form at the end.
''' </summary>
Public Class ConversionTests

    <Fact>
    Public Sub ConvertsThePdfAndUnlocksNextThenFinishClosesAtOnce()
        Dim form = Start.MainWindow()
        ' MakePdf's path with its extension swapped, so a.pdf gives a.html; the next call swaps it
        ' back to find the PDF.
        Dim output = Path.ChangeExtension(MakePdf(2), ".html")
        WalkToLocation(form, Path.ChangeExtension(output, ".pdf"), 2, 0)
        form.TextEdit2.Text = output
        Press(form, "Next >")
        ' Pressing Next on the location page starts the conversion: the wizard stands on
        ' WizardPage4, Back and Next are disabled and the marquee runs.
        Assert.Same(form.WizardPage4, form.WizardControl1.SelectedPage)
        Assert.False(WizardButton(form, "< Back").Enabled)
        Assert.False(WizardButton(form, "Next >").Enabled)
        Assert.False(form.MarqueeProgressBarControl1.Properties.Stopped)

        ' Next is enabled again only when the completion, posted through the context that
        ' Start.MainWindow installs, has run, so messages are pumped until then.
        PumpUntil(Function() WizardButton(form, "Next >").Enabled)
        Assert.Equal("Conversion Complete. Click on next to proceed.", form.LabelControl2.Text)
        Assert.Equal(Color.Red, form.LabelControl2.ForeColor)
        Dim html = File.ReadAllText(output)
        ' Layout 0 gives one paragraph per page, its two lines joined by a space.
        Assert.Contains("<p>Page 1 first line Page 1 second line</p>", html)
        Assert.Contains("<p>Page 2 first line Page 2 second line</p>", html)

        Press(form, "Next >")
        Assert.Same(form.CompletionWizardPage1, form.WizardControl1.SelectedPage)
        Press(form, "Finish")
        ' No DialogAnswer is running, so Finish has to close the form without a modal question;
        ' otherwise the test would wait on it.
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub TextboxLayoutConvertsFivePagesLineByLine()
        Dim form = Start.MainWindow()
        Using answer As New DialogAnswer(DialogResult.OK)
            Dim xml = File.ReadAllText(Convert(form, 5, 7, 1, ".xml"))
            ' Message stays null because five pages raise no message box.
            Assert.Null(answer.Message)
            ' Layout 1 puts each line in its own w:t element, and page 5's lines show that the
            ' last page was converted too.
            Assert.Contains("<w:t>Page 5 first line</w:t>", xml)
            Assert.Contains("<w:t>Page 5 second line</w:t>", xml)
        End Using
        Quit(form)
    End Sub

    <Fact>
    Public Sub TextboxLayoutRefusesSixPagesAndPreviewThenShowsTheError()
        Dim form = Start.MainWindow()
        Using answer As New DialogAnswer(DialogResult.OK)
            Dim output = Convert(form, 6, 0, 1, ".doc")
            Assert.Equal("TRIAL Version!!!", answer.Caption)
            Assert.Equal("Trial version can convert only 5 page documents", answer.Message)
            ' Six pages are refused before any output file is written.
            Assert.False(File.Exists(output))
        End Using
        Press(form, "Next >")
        Using answer As New DialogAnswer(DialogResult.OK)
            form.SimpleButton9.PerformClick()
            Assert.Equal("Error", answer.Caption)
        End Using
        Quit(form)
    End Sub

    <Fact>
    Public Sub UnreadablePdfShowsTheErrorAndNotCompletion()
        Dim form = Start.MainWindow()
        Dim pdf = Path.ChangeExtension(Path.GetTempFileName(), ".pdf")
        File.WriteAllText(pdf, "not a PDF")
        Using answer As New DialogAnswer(DialogResult.OK)
            ' The answer is running from the start of the walk, so it takes the first dialog the
            ' unreadable file causes, whichever step shows it.
            WalkToLocation(form, pdf, 0, 0)
            form.TextEdit2.Text = Path.ChangeExtension(pdf, ".doc")
            Press(form, "Next >")
            ' Message is set only once DialogAnswer has answered a dialog.
            PumpUntil(Function() answer.Message IsNot Nothing)
            Assert.Equal("Error", answer.Caption)
        End Using
        Assert.NotEqual("Conversion Complete. Click on next to proceed.", form.LabelControl2.Text)
        Quit(form)
    End Sub

    ''' <summary>Walks the wizard with a new PDF of the given pages and waits for the conversion.</summary>
    Private Shared Function Convert(form As beldebex.RibbonForm1, pages As Integer, format As Integer, layout As Integer, extension As String) As String
        Dim pdf = MakePdf(pages)
        WalkToLocation(form, pdf, format, layout)
        form.TextEdit2.Text = Path.ChangeExtension(pdf, extension)
        Press(form, "Next >")
        PumpUntil(Function() WizardButton(form, "Next >").Enabled)
        ' Returns the output path, so the caller can read the converted file.
        Return form.TextEdit2.Text
    End Function
End Class
