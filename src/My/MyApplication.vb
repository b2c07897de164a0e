' Makes RibbonForm1's default instance the form the application starts with.
Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.beldebex.RibbonForm1
        End Sub
    End Class
End Namespace
