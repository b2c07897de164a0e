''' <summary>
''' The dialog that the ribbon's application button shows: the product name and version of this
''' program, and OK to close it.
''' </summary>
Public Class about
    Private Sub about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelControl1.Text = My.Application.Info.ProductName
        LabelControl2.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Me.Close()
    End Sub
End Class
