''' <summary>
''' Drives the wizard form page by page by pressing buttons by their caption and setting controls
''' directly, then checks enabled states, dialog filters, recorded message text and the selected
''' page. Each test opens a fresh main window and ends with Quit. A DialogAnswer is created before
''' the click that opens a dialog, and its Message or Caption is read afterwards.
''' </summary>
Public Class WizardTests

    <Fact>
    Public Sub SingleFileSwitchEnablesThePickerAndUntickingClearsThePath()
        Dim form = Start.MainWindow()
        Press(form, "Next >")
        form.CheckEdit1.Checked = True
        Assert.True(form.GroupControl3.Enabled)
        Using answer As New DialogAnswer(DialogResult.Cancel)
            form.SimpleButton1.PerformClick()
            ' Cancelling the picker still leaves the PDF-only filter that the click set.
            Assert.Equal("Portable Document Format (.pdf)|*.pdf", form.OpenFileDialog1.Filter)
            Assert.NotNull(answer.Caption)
        End Using
        form.TextEdit1.Text = "chosen.pdf"
        form.CheckEdit1.Checked = False
        ' Unticking both empties the typed path and disables the picker group again.
        Assert.Equal("", form.TextEdit1.Text)
        Assert.False(form.GroupControl3.Enabled)
        Quit(form)
    End Sub

    <Fact>
    Public Sub NextWithoutAFileShowsTheErrorAndStays()
        Dim form = Start.MainWindow()
        Press(form, "Next >")
        ' Created before the second Next so that the error box gets OK and its text is recorded.
        Dim answer As New DialogAnswer(DialogResult.OK)
        Press(form, "Next >")
        Assert.Equal("Please select files to convert", answer.Message)
        Assert.Same(form.WizardPage1, form.WizardControl1.SelectedPage)
        Quit(form)
    End Sub

    <Fact>
    Public Sub OnlyDocHtmlXmlAndThreeLayoutsCanBePicked()
        Dim form = Start.MainWindow()
        ' Expected values are positions among the group's child controls: format choices 0, 2 and
        ' 7, and layout choices 0 to 2.
        Assert.Equal({0, 2, 7}, PickableItems(form.RadioGroup1))
        Assert.Equal({0, 1, 2}, PickableItems(form.RadioGroup2))
        Quit(form)
    End Sub

    Private Shared Function PickableItems(group As DevExpress.XtraEditors.RadioGroup) As IEnumerable(Of Integer)
        ' Yields the Controls index of each enabled child, in Controls order, so Assert.Equal also
        ' checks the order.
        Return From item In group.Controls.Cast(Of Control)() Where item.Enabled Select group.Controls.IndexOf(item)
    End Function

    <Fact>
    Public Sub SaveDialogFollowsFormatAndLayoutAndNextNeedsADestination()
        Dim form = Start.MainWindow()
        WalkToLocation(form, "chosen.pdf", 2, 2)
        Using answer As New DialogAnswer(DialogResult.Cancel)
            form.SimpleButton5.PerformClick()
        End Using
        ' With format 2 and layout 2 the save filter is TXT; going back and picking layout 0
        ' changes it to HTML.
        Assert.Equal("TXT (.txt)|*.txt", form.SaveFileDialog1.Filter)

        Press(form, "< Back")
        Pick(form.RadioGroup2, 0)
        Press(form, "Next >")
        Using answer As New DialogAnswer(DialogResult.Cancel)
            form.SimpleButton5.PerformClick()
        End Using
        Assert.Equal("HTML (.html)|*.html", form.SaveFileDialog1.Filter)

        Dim refusal As New DialogAnswer(DialogResult.OK)
        Press(form, "Next >")
        Assert.Equal("Please select the destination directory", refusal.Message)
        Assert.Same(form.WizardPage3, form.WizardControl1.SelectedPage)
        Quit(form)
    End Sub

    <Fact>
    Public Sub PageListAddsRemovesTheSelectedEntryAndClears()
        Dim form = Start.MainWindow()
        WalkToLocation(form, "chosen.pdf", 0, 0)
        ' The designer disables the page list; enabled, its buttons work.
        For Each control As Control In form.GroupControl6.Controls
            control.Enabled = True
        Next
        form.GroupControl6.Enabled = True
        form.SimpleButton6.PerformClick()
        form.SimpleButton6.PerformClick()
        ' Each add appends a Double 1, so two clicks give {1D, 1D}.
        Assert.Equal(New Object() {1D, 1D}, form.ListBoxControl2.Items.Cast(Of Object)())
        ' With nothing selected, remove keeps both entries; selecting index 1 then removes one.
        form.SimpleButton8.PerformClick()
        Assert.Equal(2, form.ListBoxControl2.Items.Count)
        form.ListBoxControl2.SelectedIndex = 1
        form.SimpleButton8.PerformClick()
        Assert.Equal(1, form.ListBoxControl2.Items.Count)
        form.SimpleButton7.PerformClick()
        Assert.Equal(0, form.ListBoxControl2.Items.Count)
        Quit(form)
    End Sub
End Class
