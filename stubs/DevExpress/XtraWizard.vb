' Stand-in for the DevExpress wizard (DevExpress is served by no registry here), built on Windows
' Forms: one page at a time under a header with its texts, and Back, Next and Cancel below.

Namespace DevExpress.XtraWizard

    Public Enum WizardStyle
        WizardAero
    End Enum

    Public Enum Direction
        Forward
        Backward
    End Enum

    Public Class WizardPageChangingEventArgs
        Inherits CancelEventArgs

        Public ReadOnly Property PrevPage As BaseWizardPage
        Public ReadOnly Property Page As BaseWizardPage
        Public ReadOnly Property Direction As Direction

        Friend Sub New(prevPage As BaseWizardPage, page As BaseWizardPage, direction As Direction)
            Me.PrevPage = prevPage
            Me.Page = page
            Me.Direction = direction
        End Sub
    End Class

    ''' <summary>A page of the wizard; the wizard's buttons follow its Allow* flags while it is shown.</summary>
    Public Class BaseWizardPage
        Inherits Panel

        Private allowBackValue As Boolean = True
        Private allowNextValue As Boolean = True
        Private allowCancelValue As Boolean = True

        Public Property AllowBack As Boolean
            Get
                Return allowBackValue
            End Get
            Set(value As Boolean)
                allowBackValue = value
                ShowButtons()
            End Set
        End Property

        Public Property AllowNext As Boolean
            Get
                Return allowNextValue
            End Get
            Set(value As Boolean)
                allowNextValue = value
                ShowButtons()
            End Set
        End Property

        Public Property AllowCancel As Boolean
            Get
                Return allowCancelValue
            End Get
            Set(value As Boolean)
                allowCancelValue = value
                ShowButtons()
            End Set
        End Property

        ''' <summary>The text shown under the page's title.</summary>
        Friend Overridable ReadOnly Property HeaderText As String
            Get
                Return ""
            End Get
        End Property

        Private Sub ShowButtons()
            Dim wizard = TryCast(Parent, WizardControl)
            If wizard IsNot Nothing AndAlso wizard.SelectedPage Is Me Then wizard.ShowButtons()
        End Sub
    End Class

    Public Class WizardPage
        Inherits BaseWizardPage

        Public Property DescriptionText As String

        Friend Overrides ReadOnly Property HeaderText As String
            Get
                Return DescriptionText
            End Get
        End Property
    End Class

    Public Class WelcomeWizardPage
        Inherits BaseWizardPage

        Public Property IntroductionText As String

        Friend Overrides ReadOnly Property HeaderText As String
            Get
                Return IntroductionText
            End Get
        End Property
    End Class

    Public Class CompletionWizardPage
        Inherits BaseWizardPage

        Public Property FinishText As String

        Friend Overrides ReadOnly Property HeaderText As String
            Get
                Return FinishText
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Fills its parent and shows the pages of Pages in their order. Next and Back raise
    ''' SelectedPageChanging while SelectedPage is still the page shown; on the last page Next reads
    ''' Finish and raises FinishClick.
    ''' </summary>
    Public Class WizardControl
        Inherits Panel
        Implements ISupportInitialize

        Public Event SelectedPageChanging As EventHandler(Of WizardPageChangingEventArgs)
        Public Event FinishClick As EventHandler(Of CancelEventArgs)
        Public Event CancelClick As EventHandler(Of CancelEventArgs)

        Public ReadOnly Property Pages As New List(Of BaseWizardPage)
        ''' <summary>
        ''' Read-only in this stub and changed only by Back, Next and EndInit, whereas DevExpress
        ''' also lets code set SelectedPage to move to a page.
        ''' </summary>
        Public ReadOnly Property SelectedPage As BaseWizardPage
        ''' <summary>
        ''' Its SkinName changes nothing in this stub; DevExpress skins the wizard with it.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        ''' <summary>
        ''' HeaderImage and WizardStyle are only stored in this stub, whereas DevExpress draws the
        ''' image in the header and lays the wizard out in the Aero style.
        ''' </summary>
        Public Property HeaderImage As Image
        Public Property WizardStyle As WizardStyle

        Private ReadOnly header As New Panel With {.Dock = DockStyle.Top, .Height = 72, .Padding = New Padding(30, 8, 30, 4), .BackColor = Color.White}
        Private ReadOnly title As New Label With {.Dock = DockStyle.Top, .Height = 26, .Font = New Font(Font.FontFamily, 12, FontStyle.Bold)}
        Private ReadOnly description As New Label With {.Dock = DockStyle.Fill}
        Private ReadOnly buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40, .FlowDirection = FlowDirection.RightToLeft, .Padding = New Padding(0, 6, 24, 0)}
        Private ReadOnly backButton As New Button With {.Text = "< Back"}
        Private ReadOnly nextButton As New Button With {.Text = "Next >"}
        Private ReadOnly cancelButton As New Button With {.Text = "Cancel"}

        Public Sub New()
            Dock = DockStyle.Fill
            header.Controls.AddRange({description, title})
            buttons.Controls.AddRange({cancelButton, nextButton, backButton})
            Controls.AddRange({header, buttons})
            AddHandler backButton.Click, Sub() Turn(Pages(Pages.IndexOf(SelectedPage) - 1), Direction.Backward)
            AddHandler nextButton.Click, AddressOf NextClick
            AddHandler cancelButton.Click, Sub() RaiseEvent CancelClick(Me, New CancelEventArgs())
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ShowPage(Pages(0))
        End Sub

        Private Sub NextClick(sender As Object, e As EventArgs)
            Dim index = Pages.IndexOf(SelectedPage)
            If index = Pages.Count - 1 Then
                RaiseEvent FinishClick(Me, New CancelEventArgs())
            Else
                Turn(Pages(index + 1), Direction.Forward)
            End If
        End Sub

        Private Sub Turn(page As BaseWizardPage, direction As Direction)
            Dim e As New WizardPageChangingEventArgs(SelectedPage, page, direction)
            RaiseEvent SelectedPageChanging(Me, e)
            If Not e.Cancel Then ShowPage(page)
        End Sub

        Private Sub ShowPage(page As BaseWizardPage)
            _SelectedPage = page
            For Each other In Pages
                other.Visible = other Is page
            Next
            title.Text = page.Text
            description.Text = page.HeaderText
            ShowButtons()
        End Sub

        Friend Sub ShowButtons()
            Dim index = Pages.IndexOf(SelectedPage)
            backButton.Enabled = SelectedPage.AllowBack AndAlso index > 0
            nextButton.Enabled = SelectedPage.AllowNext
            nextButton.Text = If(index = Pages.Count - 1, "Finish", "Next >")
            cancelButton.Enabled = SelectedPage.AllowCancel
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            For Each page In Pages
                page.SetBounds(30, header.Bottom, ClientSize.Width - 60, buttons.Top - header.Bottom)
            Next
        End Sub
    End Class
End Namespace
