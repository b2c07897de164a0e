Imports System.Reflection
Imports System.Threading
Imports UglyToad.PdfPig.Content
Imports UglyToad.PdfPig.Core
Imports UglyToad.PdfPig.Fonts.Standard14Fonts
Imports UglyToad.PdfPig.Writer

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Creates the main form as My.Application does at start.</summary>
Friend Class Start
    Inherits beldebex.My.MyApplication

    Friend Shared Function MainWindow() As beldebex.RibbonForm1
        ' Application.Run installs this context; BackgroundWorker posts its completion through it.
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Dim start As New Start()
        start.OnCreateMainForm()
        start.MainForm.Show()
        Application.DoEvents()
        Return CType(start.MainForm, beldebex.RibbonForm1)
    End Function
End Class

''' <summary>
''' Answers the next modal dialog, on whichever thread it runs, from a Windows Forms timer on the
''' test's thread (which must pump messages meanwhile), and keeps its caption and message.
''' </summary>
Friend Class DialogAnswer
    Implements IDisposable

    Public Caption As String
    Public Message As String
    Private ReadOnly timer As New System.Windows.Forms.Timer With {.Interval = 50}

    Public Sub New(result As DialogResult)
        AddHandler timer.Tick, Sub() Answer(result)
        timer.Start()
    End Sub

    Private Sub Answer(result As DialogResult)
        Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(form) form.Modal)
        If dialog Is Nothing Then Return
        timer.Stop()
        Caption = dialog.Text
        Message = CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(dialog))
        dialog.BeginInvoke(Sub() dialog.DialogResult = result)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class

Friend Module Wizard

    Friend Sub Press(form As beldebex.RibbonForm1, text As String)
        WizardButton(form, text).PerformClick()
    End Sub

    Friend Function WizardButton(form As beldebex.RibbonForm1, text As String) As Button
        Return Descendants(form.WizardControl1).OfType(Of Button)().Single(Function(button) button.Text = text)
    End Function

    Private Iterator Function Descendants(parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandchild In Descendants(child)
                Yield grandchild
            Next
        Next
    End Function

    ''' <summary>Clicks the radio button of item index, as a user picks it.</summary>
    Friend Sub Pick(group As DevExpress.XtraEditors.RadioGroup, index As Integer)
        CType(group.Controls(index), RadioButton).PerformClick()
    End Sub

    ''' <summary>Walks from Welcome to Choose Location with the PDF, format and layout given.</summary>
    Friend Sub WalkToLocation(form As beldebex.RibbonForm1, pdf As String, format As Integer, layout As Integer)
        Press(form, "Next >")
        form.CheckEdit1.Checked = True
        form.TextEdit1.Text = pdf
        Press(form, "Next >")
        Pick(form.RadioGroup1, format)
        Press(form, "Next >")
        Pick(form.RadioGroup2, layout)
        Press(form, "Next >")
        Assert.Same(form.WizardPage3, form.WizardControl1.SelectedPage)
    End Sub

    Friend Sub PumpUntil(condition As Func(Of Boolean))
        Dim clock = Stopwatch.StartNew()
        Do Until condition() OrElse clock.Elapsed.TotalSeconds > 60
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Assert.True(condition())
    End Sub

    ''' <summary>Writes a PDF of the given pages, each with the lines "Page N first line" and "Page N second line".</summary>
    Friend Function MakePdf(pages As Integer) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".pdf")
        Dim builder As New PdfDocumentBuilder()
        Dim font = builder.AddStandard14Font(Standard14Font.Helvetica)
        For number = 1 To pages
            Dim page = builder.AddPage(PageSize.A4)
            page.AddText("Page " & number & " first line", 12, New PdfPoint(50, 700), font)
            page.AddText("Page " & number & " second line", 12, New PdfPoint(50, 680), font)
        Next
        File.WriteAllBytes(path, builder.Build())
        Return path
    End Function

    ''' <summary>Closes the form, saying OK if it asks.</summary>
    Friend Sub Quit(form As beldebex.RibbonForm1)
        Using answer As New DialogAnswer(DialogResult.OK)
            form.Close()
            PumpUntil(Function() form.IsDisposed)
        End Using
    End Sub
End Module
