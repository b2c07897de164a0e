Imports System.Xml
Imports System.ComponentModel
Imports System.Security
Imports System.Security.Permissions
Imports System.IO
Imports System.Drawing.Imaging
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports O2S.Components.PDF4NET
Imports O2S.Components.PDF4NET.Graphics
Imports O2S.Components.PDF4NET.Fonts
Imports System.ComponentModel.Design
Imports Aspose.Recognition

''' <summary>
''' Main window of the wizard. Page events collect the source PDF, the output format and layout and
''' the destination, then start BackgroundWorker1. convertdocs hands the worker the choices read from the
''' same controls, and the finish flag decides whether closing asks for confirmation.
''' </summary>
Public Class RibbonForm1
    ''' <summary>
    ''' Only CheckEdit1_CheckedChanged assigns this, and always to False, so every batch branch
    ''' below is skipped and the single-file branches run.
    ''' </summary>
    Dim batch As Boolean
    ''' <summary>
    ''' Set True when the user leaves the format page going forward. DoWork converts only while it
    ''' is True.
    ''' </summary>
    Private convertall As Boolean
    Dim frmt As ImageFormat
    Dim ext As String
    ''' <summary>
    ''' Stays False until RunWorkerCompleted sets it. Until then, closing the form asks for
    ''' confirmation.
    ''' </summary>
    Dim finish As Boolean = False
    Dim converted As Boolean = True
    ''' <summary>
    ''' Output path of the last successful conversion, recorded in DoWork as TextEdit2 held it, and
    ''' opened by the preview button. It is left unchanged when a conversion is skipped or cancelled.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' TextEdit1 is read-only, so this dialog is the only way a source path gets into it.
    ''' Cancelling the dialog keeps the previous path.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                TextEdit1.Text = OpenFileDialog1.FileName()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Acts as the single-file switch on the first page. It toggles which group of pickers is
    ''' usable.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit1.CheckedChanged
        Try
            If CheckEdit1.Checked = True Then
                ' Unchecks the multiple-documents option so that only one mode stays selected.
                CheckEdit2.Checked = False

                GroupControl4.Enabled = False
                GroupControl3.Enabled = True
                batch = False

            Else
                ' Clearing the path while the option is off makes the first-page validation reject
                ' Next unless ListBoxControl1 has items.
                TextEdit1.Text = ""

                GroupControl4.Enabled = False
                GroupControl3.Enabled = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CheckEdit2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit2.CheckedChanged
        Try

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Try

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub



    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        Try

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click


    End Sub


    Private Sub CheckEdit4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit4.CheckedChanged
        Try

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CheckEdit3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit3.CheckedChanged
        Try

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        ' SpinEdit1 is limited to 1..1 by its designer settings, so each click adds the value 1.
        ListBoxControl2.Items.Add(SpinEdit1.Value)
    End Sub

    Private Sub SimpleButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton8.Click
        Try
            ' Guards against removing when nothing is selected (SelectedIndex is -1).
            If ListBoxControl2.SelectedIndex > -1 Then
                ListBoxControl2.Items.Remove(ListBoxControl2.SelectedItem)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SimpleButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton7.Click
        ListBoxControl2.Items.Clear()
    End Sub

    ''' <summary>
    ''' Validates each forward step and derives settings from it. The designer page order is
    ''' Welcome, WizardPage1 (files), WizardPage2 (format), WizardPage5 (layout), WizardPage3
    ''' (location), WizardPage4 (converting), Completion. Setting e.Cancel keeps the user on the
    ''' current page.
    ''' </summary>
    Private Sub WizardControl1_SelectedPageChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraWizard.WizardPageChangingEventArgs) Handles WizardControl1.SelectedPageChanging
        Try
            If e.PrevPage Is WizardPage1 AndAlso e.Direction = DevExpress.XtraWizard.Direction.Forward Then
                ' Passes only if a source path was chosen or the batch list has at least one
                ' entry.
                If TextEdit1.Text = "" AndAlso ListBoxControl1.Items.Count < 1 Then
                    MessageBox.Show("Please select files to convert", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    e.Cancel = True
                End If
            End If
            If e.PrevPage Is WizardPage5 AndAlso e.Direction = DevExpress.XtraWizard.Direction.Forward Then

            End If
            ' Uses the wizard's SelectedPage rather than e.PrevPage. Moving forward from
            ' WizardPage3 leads into WizardPage4, so the conversion starts as the progress page
            ' appears.
            If WizardControl1.SelectedPage Is WizardPage3 AndAlso e.Direction = DevExpress.XtraWizard.Direction.Forward Then

                If TextEdit2.Text = "" Then
                    MessageBox.Show("Please select the destination directory", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    e.Cancel = True
                Else
                    ' Runs only when a destination exists. An empty TextEdit2 cancels the move,
                    ' and no conversion starts.
                    convertdocs()
                End If
            End If

            If e.PrevPage Is WizardPage2 AndAlso e.Direction = DevExpress.XtraWizard.Direction.Forward Then
                ' Both branches set the same values. The settings group is disabled either way,
                ' and convertall becomes True for DoWork.
                If batch = True Then
                    GroupControl6.Enabled = False
                    convertall = True
                Else
                    GroupControl6.Enabled = False
                    convertall = True
                End If
                ' Only items 0 (DOC), 2 (HTML) and 7 (XML) of RadioGroup1 are enabled in the
                ' designer. Those are the only indices mapped here; any other index leaves ext
                ' unchanged.
                If RadioGroup1.SelectedIndex = 0 Then
                    ext = ".doc"


                ElseIf RadioGroup1.SelectedIndex = 2 Then
                    ext = ".html"

                ElseIf RadioGroup1.SelectedIndex = 7 Then
                    ext = ".xml"

                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Starts the background conversion and locks WizardPage4 until RunWorkerCompleted unlocks
    ''' Next.
    ''' </summary>
    Public Sub convertdocs()
        Try
            MarqueeProgressBarControl1.Properties.Stopped = False
            ' Back stays disabled after completion as well. Only Next is re-enabled when the
            ' worker finishes.
            WizardPage4.AllowNext = False
            WizardPage4.AllowBack = False
            ' BackgroundWorker throws InvalidOperationException if a run is already in progress.
            ' The Catch below shows that message instead of starting a second run.
            BackgroundWorker1.RunWorkerAsync(New Object() {RadioGroup2.SelectedIndex, TextEdit1.Text, TextEdit2.Text})
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Picks the destination path according to two choices: RadioGroup1 (format) picks the default
    ''' filter, and RadioGroup2 (layout) can override it. Example: format 2 (HTML) with layout 2
    ''' (Extract Text) opens a save dialog filtered to *.txt; the same format with layout 0 offers
    ''' *.html.
    ''' </summary>
    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        Try

            If batch = True Then

            Else

                If RadioGroup1.SelectedIndex = 0 Then
                    ' Index 3 asks for a folder instead of a file. Index 2 (Extract Text) always
                    ' saves as .txt, whatever format was picked.
                    If RadioGroup2.SelectedIndex = 3 Then
                        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            TextEdit2.Text = FolderBrowserDialog1.SelectedPath
                        End If
                    ElseIf RadioGroup2.SelectedIndex = 2 Then
                        SaveFileDialog1.FilterIndex = 1
                        SaveFileDialog1.Filter = "TXT (.txt)|*.txt"
                        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            TextEdit2.Text = SaveFileDialog1.FileName()
                        End If
                    Else
                        SaveFileDialog1.FilterIndex = 1
                        SaveFileDialog1.Filter = "DOC (.doc)|*.doc"
                        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            TextEdit2.Text = SaveFileDialog1.FileName()
                        End If
                    End If
                End If
                ' Same layout rules as the DOC branch above, with the HTML filter as the default.
                If RadioGroup1.SelectedIndex = 2 Then
                    If RadioGroup2.SelectedIndex = 3 Then
                        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            TextEdit2.Text = FolderBrowserDialog1.SelectedPath
                        End If
                    ElseIf RadioGroup2.SelectedIndex = 2 Then
                        SaveFileDialog1.FilterIndex = 1
                        SaveFileDialog1.Filter = "TXT (.txt)|*.txt"
                        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            TextEdit2.Text = SaveFileDialog1.FileName()
                        End If
                    Else
                        SaveFileDialog1.FilterIndex = 1
                        SaveFileDialog1.Filter = "HTML (.html)|*.html"
                        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            TextEdit2.Text = SaveFileDialog1.FileName()
                        End If
                    End If
                End If
                ' Same layout rules again, with the XML filter as the default.
                If RadioGroup1.SelectedIndex = 7 Then
                    If RadioGroup2.SelectedIndex = 3 Then
                        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            TextEdit2.Text = FolderBrowserDialog1.SelectedPath
                        End If
                    ElseIf RadioGroup2.SelectedIndex = 2 Then
                        SaveFileDialog1.FilterIndex = 1
                        SaveFileDialog1.Filter = "TXT (.txt)|*.txt"
                        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            TextEdit2.Text = SaveFileDialog1.FileName()
                        End If
                    Else
                        SaveFileDialog1.FilterIndex = 1
                        SaveFileDialog1.Filter = "XML (.xml)|*.xml"
                        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            TextEdit2.Text = SaveFileDialog1.FileName()
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Only prompts while finish is False. Once a conversion has completed, closing goes through
    ''' without a question.
    ''' </summary>
    Private Sub RibbonForm1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If finish = False Then
            If MessageBox.Show("Are you sure you want to exit ?", "Exit", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.OK Then
                ' CancelAsync only raises CancellationPending. DoWork checks it after
                ' PdfRecognizer.Convert returns, so a running conversion is not interrupted; only
                ' the bookkeeping after it is skipped.
                BackgroundWorker1.CancelAsync()
                e.Cancel = False
            Else
                e.Cancel = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Finish and Cancel both route through Close, so Cancel before completion still shows the exit
    ''' confirmation from FormClosing.
    ''' </summary>
    Private Sub WizardControl1_FinishClick(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WizardControl1.FinishClick
        Me.Close()
    End Sub

    Private Sub WizardControl1_CancelClick(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WizardControl1.CancelClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on a worker thread with the layout choice and both paths that convertdocs read from the
    ''' form's controls, and touches the controls only through Invoke. The output path from TextEdit2
    ''' is passed exactly as chosen, including the extension picked in the save dialog.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim layout As Integer = e.Argument(0), source As String = e.Argument(1), destination As String = e.Argument(2)
        If batch = True Then

        Else
            If convertall = True Then

                ' Layout 0 (Flow Layout) converts with RecognitionMode.Flow.
                If layout = 0 Then
                    PdfRecognizer.Convert(source, destination, RecognitionMode.Flow)
                    ' Checked only after Convert returns. A cancel requested during the call still
                    ' leaves the output written but skips recording it in str.
                    If BackgroundWorker1.CancellationPending = True Then
                        Exit Sub
                    Else
                        Invoke(New Action(Sub() MarqueeProgressBarControl1.Properties.Stopped = False))
                        converted = True
                        str = destination
                    End If
                End If
                ' Layout 1 (Textbox) uses RecognitionMode.Default and is the only layout with the
                ' page-count check.
                If layout = 1 Then
                    Dim doc As New PDFDocument(source)
                    ' Opens the source PDF to count its pages and converts only when there are
                    ' fewer than 6. Example: 5 pages passes because 5 < 6; 6 pages shows the trial
                    ' message, and no output is written.
                    If doc.Pages.Count < 6 Then
                        PdfRecognizer.Convert(source, destination, RecognitionMode.Default)
                        If BackgroundWorker1.CancellationPending = True Then
                            Exit Sub
                        Else
                            Invoke(New Action(Sub() MarqueeProgressBarControl1.Properties.Stopped = False))
                            converted = True
                            str = destination
                        End If

                    Else
                        MessageBox.Show("Trial version can convert only 5 page documents", "TRIAL Version!!!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If

                End If
                ' Layout 2 (Extract Text) uses RecognitionMode.Flow, like layout 0. The .txt
                ' destination comes from SimpleButton5_Click.
                If layout = 2 Then
                    PdfRecognizer.Convert(source, destination, RecognitionMode.Flow)
                    If BackgroundWorker1.CancellationPending = True Then
                        Exit Sub
                    Else
                        Invoke(New Action(Sub() MarqueeProgressBarControl1.Properties.Stopped = False))
                        converted = True
                        str = destination
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Runs after DoWork ends by any path: normal return, early exit on cancellation, skipped
        ' conversion or exception. An exception shows its message and keeps Next locked, so Cancel
        ' closes at once; every other path shows the same completion text.
        finish = True
        MarqueeProgressBarControl1.Properties.Stopped = True
        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Re-enables Next so the user can reach the completion page. Together with finish = True,
        ' this ends the exit prompt.
        WizardPage4.AllowNext = True
        LabelControl2.ForeColor = Color.Red
        LabelControl2.Text = "Conversion Complete. Click on next to proceed."
    End Sub

    Private Sub SimpleButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton9.Click
        Try
            ' Opens the output with the shell's default handler for its file type. If no
            ' conversion recorded a path, str is Nothing and the resulting exception is shown by
            ' the Catch.
            Process.Start(str)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RibbonControl_ApplicationButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonControl.ApplicationButtonClick
        Try
            ' Shown modally, so the main window waits until the dialog closes.
            Dim a As New about
            a.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LabelControl6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelControl6.Click
        Try
            ' Both purchase labels open the same page in the default browser.
            Process.Start("http://www.pdfsoftvendor.example/pdf2image.html")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LabelControl5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelControl5.Click
        Try
            Process.Start("http://www.pdfsoftvendor.example/pdf2image.html")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
