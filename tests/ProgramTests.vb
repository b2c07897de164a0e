''' <summary>
''' Checks the main form right after start: its trial title and first wizard page, the About dialog
''' behind the ribbon's button, and the question asked before closing.
''' </summary>
Public Class ProgramTests

    <Fact>
    Public Sub StartOpensTheTrialWizardOnItsWelcomePage()
        Dim form = Start.MainWindow()
        Assert.EndsWith("-TRIAL", form.Text)
        Assert.Same(form.WelcomeWizardPage1, form.WizardControl1.SelectedPage)
        Assert.True(form.WelcomeWizardPage1.Visible)
        Assert.False(form.WizardPage1.Visible)
        Assert.NotEmpty(form.WelcomeWizardPage1.IntroductionText)
        Quit(form)
    End Sub

    <Fact>
    Public Sub ApplicationButtonOpensAboutModally()
        Dim form = Start.MainWindow()
        Dim answer As New DialogAnswer(DialogResult.OK)
        ' The ribbon's only Button is its application button; PerformClick returns once
        ' DialogAnswer has closed the modal About dialog.
        form.RibbonControl.Controls.OfType(Of Button)().Single().PerformClick()
        Assert.Equal("About", answer.Caption)
        Quit(form)
    End Sub

    <Fact>
    Public Sub ClosingBeforeCompletionAsksAndCancelKeepsTheWindow()
        Dim form = Start.MainWindow()
        Dim answer As New DialogAnswer(DialogResult.Cancel)
        Press(form, "Cancel")
        Assert.Equal("Are you sure you want to exit ?", answer.Message)
        Assert.False(form.IsDisposed)
        Assert.True(form.Visible)

        ' Closing the form directly asks the same question, and OK lets it close and be disposed.
        answer = New DialogAnswer(DialogResult.OK)
        form.Close()
        Assert.Equal("Are you sure you want to exit ?", answer.Message)
        Assert.True(form.IsDisposed)
    End Sub
End Class
