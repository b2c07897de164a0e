' Stand-in for the DevExpress ribbon form and look and feel (DevExpress is served by no registry
' here), built on Windows Forms.

Namespace DevExpress.XtraBars.Ribbon

    Public Class RibbonForm
        Inherits Form

        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
    End Class

    ''' <summary>A strip along the top whose application button shows ApplicationIcon.</summary>
    Public Class RibbonControl
        Inherits Panel

        Public Event ApplicationButtonClick As EventHandler

        Public ReadOnly Property RepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Public Property StatusBar As RibbonStatusBar
        Public Property MaxItemId As Integer
        Private ReadOnly applicationButton As New Button With {.Location = New Point(4, 4), .Size = New Size(44, 44), .FlatStyle = FlatStyle.Flat}

        Public Sub New()
            Dock = DockStyle.Top
            Controls.Add(applicationButton)
            AddHandler applicationButton.Click, Sub() RaiseEvent ApplicationButtonClick(Me, EventArgs.Empty)
        End Sub

        Public Property ApplicationIcon As Bitmap
            Get
                Return CType(applicationButton.Image, Bitmap)
            End Get
            Set(value As Bitmap)
                applicationButton.Image = value
            End Set
        End Property
    End Class

    Public Class RibbonStatusBar
        Inherits Panel

        Public Property Ribbon As RibbonControl

        Public Sub New()
            Dock = DockStyle.Bottom
        End Sub
    End Class
End Namespace

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        ''' <summary>
        ''' In this stub SkinName is only stored and changes nothing, whereas in DevExpress setting
        ''' it applies that skin to the controls that follow this look and feel.
        ''' </summary>
        Public Property SkinName As String
    End Class

    Public Class DefaultLookAndFeel
        Inherits Component

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace
