' Stand-in for the DevExpress editors (DevExpress is served by no registry here): Windows Forms
' controls with the members that RibbonForm1 uses, and nothing more.

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' In this stub these flags are only stored and AppearanceObject applies each value at once; in
    ''' DevExpress an appearance value takes effect only while its Use flag is true.
    ''' </summary>
    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
    End Class

    ''' <summary>Hands the colours and font it is given on to the control that owns it.</summary>
    Public Class AppearanceObject
        Private ReadOnly owner As Control
        Public ReadOnly Property Options As New AppearanceOptions

        Friend Sub New(owner As Control)
            Me.owner = owner
        End Sub

        Public Property Font As Font
            Get
                Return owner.Font
            End Get
            Set(value As Font)
                owner.Font = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return owner.ForeColor
            End Get
            Set(value As Color)
                owner.ForeColor = value
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return owner.BackColor
            End Get
            Set(value As Color)
                owner.BackColor = value
            End Set
        End Property
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A captioned frame; disabled, it disables what it holds.</summary>
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label

        Public ReadOnly Property Appearance As AppearanceObject

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            AutoSize = True
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button
    End Class

    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TextEdit
        Inherits TextBox

        Public ReadOnly Property Properties As Repository.RepositoryItemTextEdit
        Public Property MenuManager As Object

        Public Sub New()
            Properties = New Repository.RepositoryItemTextEdit(Me)
        End Sub
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Public ReadOnly Property Properties As Repository.RepositoryItemCheckEdit
        Public Property MenuManager As Object

        Public Sub New()
            Properties = New Repository.RepositoryItemCheckEdit(Me)
        End Sub
    End Class

    Public Class SpinEdit
        Inherits NumericUpDown

        Public ReadOnly Property Properties As Repository.RepositoryItemSpinEdit
        Public Property MenuManager As Object

        Public Sub New()
            Properties = New Repository.RepositoryItemSpinEdit(Me)
        End Sub

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Me.Value = CDec(value)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One radio button for each item, top to bottom. SelectedIndex stays -1 until one is picked; an item
    ''' that is not enabled is greyed and cannot be picked.
    ''' </summary>
    Public Class RadioGroup
        Inherits FlowLayoutPanel

        Public ReadOnly Property Properties As Repository.RepositoryItemRadioGroup
        Public Property MenuManager As Object
        ''' <summary>
        ''' Read-only in this stub and changed only by a user's click on a button, whereas
        ''' DevExpress also lets code set SelectedIndex to pick an item.
        ''' </summary>
        Public ReadOnly Property SelectedIndex As Integer = -1

        Public Sub New()
            Properties = New Repository.RepositoryItemRadioGroup(Me)
            FlowDirection = FlowDirection.TopDown
            WrapContents = False
        End Sub

        Friend Sub AddButton(item As DevExpress.XtraEditors.Controls.RadioGroupItem)
            Dim button As New RadioButton With {.Text = item.Description, .Enabled = item.Enabled, .AutoSize = True}
            AddHandler button.CheckedChanged, Sub() If button.Checked Then _SelectedIndex = Controls.GetChildIndex(button)
            Controls.Add(button)
        End Sub
    End Class

    ''' <summary>
    ''' Runs its marquee (a block that fills and restarts) while Properties.Stopped is False.
    ''' </summary>
    Public Class MarqueeProgressBarControl
        Inherits ProgressBar

        Public ReadOnly Property Properties As Repository.RepositoryItemMarqueeProgressBar
        Public Property MenuManager As Object
        Public Property EditValue As Object
        Private ReadOnly timer As New Timer With {.Interval = 50}

        Public Sub New()
            Properties = New Repository.RepositoryItemMarqueeProgressBar With {.Owner = Me}
            AddHandler timer.Tick, Sub() Value = (Value + 2) Mod (Maximum + 1)
        End Sub

        Friend Sub ShowStopped(stopped As Boolean)
            If timer.Enabled = Not stopped Then Return
            timer.Enabled = Not stopped
            Value = 0
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        NoBorder
    End Enum

    Public Class EditorButton
    End Class

    Public Class RadioGroupItem
        Public ReadOnly Property Description As String
        Public ReadOnly Property Enabled As Boolean

        ''' <summary>
        ''' The value is dropped in this stub, whereas DevExpress keeps it as the item's Value and
        ''' gives it as the group's EditValue when that item is picked.
        ''' </summary>
        Public Sub New(value As Object, description As String, Optional enabled As Boolean = True)
            Me.Description = description
            Me.Enabled = enabled
        End Sub
    End Class

    Public Class RadioGroupItemCollection
        Inherits ObjectModel.Collection(Of RadioGroupItem)

        Private ReadOnly owner As RadioGroup

        Friend Sub New(owner As RadioGroup)
            Me.owner = owner
        End Sub

        Public Sub AddRange(range As RadioGroupItem())
            For Each entry In range
                Add(entry)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
            MyBase.InsertItem(index, item)
            owner.AddButton(item)
        End Sub
    End Class

    Public Class MaskProperties
        ''' <summary>
        ''' Only stored in this stub; DevExpress applies the mask to what the user types.
        ''' </summary>
        Public Property EditMask As String
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Implements ISupportInitialize

        Public Property Name As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private ReadOnly owner As TextEdit
        Public ReadOnly Property Appearance As AppearanceObject

        Friend Sub New(owner As TextEdit)
            Me.owner = owner
            Appearance = New AppearanceObject(owner)
        End Sub

        Public Property [ReadOnly] As Boolean
            Get
                Return owner.ReadOnly
            End Get
            Set(value As Boolean)
                owner.ReadOnly = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private ReadOnly owner As CheckEdit

        Friend Sub New(owner As CheckEdit)
            Me.owner = owner
        End Sub

        Public Property Caption As String
            Get
                Return owner.Text
            End Get
            Set(value As String)
                owner.Text = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItem

        Private ReadOnly owner As SpinEdit
        ''' <summary>
        ''' Buttons added here are never shown in this stub, whereas DevExpress draws a spin
        ''' editor's buttons from this collection.
        ''' </summary>
        Public ReadOnly Property Buttons As New List(Of Controls.EditorButton)
        Public ReadOnly Property Mask As New Controls.MaskProperties

        Friend Sub New(owner As SpinEdit)
            Me.owner = owner
        End Sub

        Public Property MinValue As Decimal
            Get
                Return owner.Minimum
            End Get
            Set(value As Decimal)
                owner.Minimum = value
            End Set
        End Property

        Public Property MaxValue As Decimal
            Get
                Return owner.Maximum
            End Get
            Set(value As Decimal)
                owner.Maximum = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Public ReadOnly Property Items As Controls.RadioGroupItemCollection

        Friend Sub New(owner As RadioGroup)
            Items = New Controls.RadioGroupItemCollection(owner)
        End Sub
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItem

        Friend Owner As MarqueeProgressBarControl
        Private isStopped As Boolean

        Public Property Stopped As Boolean
            Get
                Return isStopped
            End Get
            Set(value As Boolean)
                isStopped = value
                Owner?.ShowStopped(value)
            End Set
        End Property
    End Class
End Namespace
