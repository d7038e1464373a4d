' Stand-in for the DevExpress WinForms controls, which cannot be had here: the editors, on plain
' Windows Forms controls.

Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' A drop-down list. Properties.Items holds its entries; the list shows each entry's
    ''' description, and Text is the description of the selected one.
    ''' </summary>
    Public Class ImageComboBoxEdit
        Inherits ComboBox

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            Properties = New RepositoryItemImageComboBox(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemImageComboBox
        ''' <summary>
        ''' Only stored in this stub, so Enter never moves focus; in DevExpress, setting it makes
        ''' Enter move to the next control.
        ''' </summary>
        Public Property EnterMoveNextControl As Boolean
    End Class

    ''' <summary>
    ''' A text box. EditValue is its text, and EditValueChanged is raised when the text changes. A
    ''' KeyPress handler that sets KeyChar to ChrW(0) enters nothing.
    ''' </summary>
    Public Class TextEdit
        Inherits TextBox

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Properties = New RepositoryItemTextEdit(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemTextEdit
        Public Property EnterMoveNextControl As Boolean

        ''' <summary>
        ''' EditValue is always the text in this stub: a number comes back as a string and Nothing
        ''' as an empty string, whereas DevExpress keeps the object assigned.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                Text = CStr(value)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, e)
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.KeyChar = ChrW(0) Then e.Handled = True
        End Sub
    End Class

    Public Class XtraForm
        Inherits Form
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Class ImageComboBoxItem
        Public Sub New(ByVal description As String, ByVal value As Object, ByVal imageIndex As Integer)
            Me.Description = description
            Me.Value = value
            Me.ImageIndex = imageIndex
        End Sub

        Public Property Description As String
        Public Property Value As Object
        Public Property ImageIndex As Integer

        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Enum ButtonPredefines
        Combo
    End Enum

    Public Class EditorButton
        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Property Kind As ButtonPredefines
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Implements ISupportInitialize

        ''' <summary>
        ''' Kept but never applied in this stub, apart from the horizontal alignment that
        ''' RepositoryItemTextEdit reads at EndInit; in DevExpress these settings change the
        ''' editor's look.
        ''' </summary>
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItem

        Public Sub New(ByVal owner As ComboBox)
            Items = New ImageComboBoxItemCollection(owner)
        End Sub

        Public ReadOnly Property Items As ImageComboBoxItemCollection
        Public ReadOnly Property Buttons As New List(Of EditorButton)
        Public Property PopupSizeable As Boolean
    End Class

    ''' <summary>The entries of an ImageComboBoxEdit, kept in the list itself.</summary>
    Public Class ImageComboBoxItemCollection
        Private ReadOnly mOwner As ComboBox

        Friend Sub New(ByVal owner As ComboBox)
            mOwner = owner
        End Sub

        Public Sub Add(ByVal item As ImageComboBoxItem)
            mOwner.Items.Add(item)
        End Sub

        Public Sub Clear()
            mOwner.Items.Clear()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mOwner.Items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As ImageComboBoxItem
            Get
                Return CType(mOwner.Items(index), ImageComboBoxItem)
            End Get
        End Property
    End Class

    ''' <summary>MaxLength and the text alignment take effect on the text box at EndInit.</summary>
    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private ReadOnly mOwner As TextBox

        Public Sub New(ByVal owner As TextBox)
            mOwner = owner
        End Sub

        Public Property MaxLength As Integer

        ''' <summary>
        ''' MaxLength takes effect only here, so a value set after EndInit does nothing; DevExpress
        ''' applies it as soon as it is set.
        ''' </summary>
        Public Overrides Sub EndInit()
            If MaxLength > 0 Then mOwner.MaxLength = MaxLength
            Select Case Appearance.TextOptions.HAlignment
                Case HorzAlignment.Center : mOwner.TextAlign = HorizontalAlignment.Center
                Case HorzAlignment.Far : mOwner.TextAlign = HorizontalAlignment.Right
            End Select
        End Sub
    End Class

End Namespace
