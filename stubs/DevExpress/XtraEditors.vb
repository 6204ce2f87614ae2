' Stand-in for DevExpress's XtraEditors (editors, buttons, panels, message box, validation), which
' can't be had here: the called members only, each handing on to the nearest Windows Forms control.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
    End Enum

    Public Enum ButtonPredefines
        Combo
    End Enum

    Public Class EditorButton
        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public ReadOnly Property Kind As ButtonPredefines
    End Class

    ''' <summary>An item of an image combo box: the text shown, the value it stands for, its image.</summary>
    Public Class ImageComboBoxItem
        Public Sub New(ByVal description As String, ByVal value As Object, ByVal imageIndex As Integer)
            Me.Description = description
            Me.Value = value
            Me.ImageIndex = imageIndex
        End Sub

        Public ReadOnly Property Description As String
        Public ReadOnly Property Value As Object
        Public ReadOnly Property ImageIndex As Integer

        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>The settings of an editor, kept apart from it as DevExpress keeps them.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property Buttons As New List(Of EditorButton)()
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()

        ''' <summary>
        ''' Empty here, while DevExpress uses the BeginInit and EndInit pair to hold back updates
        ''' while the designer code sets properties.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The items of a combo box editor: those of the Windows Forms combo box it is.</summary>
    Public Class RepositoryItemComboBox
        Inherits RepositoryItem

        Private ReadOnly owner As ComboBox

        Friend Sub New(ByVal owner As ComboBox)
            Me.owner = owner
        End Sub

        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return owner.Items
            End Get
        End Property
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItem

        Public ReadOnly Property Items As New List(Of ImageComboBoxItem)()
        Public Property SmallImages As Object
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem

        Private ReadOnly owner As ProgressBar

        Friend Sub New(ByVal owner As ProgressBar)
            Me.owner = owner
        End Sub

        Public Property Maximum As Integer
            Get
                Return owner.Maximum
            End Get
            Set(ByVal value As Integer)
                owner.Maximum = value
            End Set
        End Property

        ''' <summary>
        ''' ShowTitle is only kept, whereas DevExpress then shows the position as text on the bar.
        ''' </summary>
        Public Property ShowTitle As Boolean
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private ReadOnly owner As CheckBox

        Friend Sub New(ByVal owner As CheckBox)
            Me.owner = owner
        End Sub

        Public Property Caption As String
            Get
                Return owner.Text
            End Get
            Set(ByVal value As String)
                owner.Text = value
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        ''' <summary>
        ''' Only kept, so NoBorder leaves the panel's look unchanged, unlike DevExpress, which hides
        ''' the border.
        ''' </summary>
        Public Shadows Property BorderStyle As BorderStyles

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        ''' <summary>
        ''' Made with no owner, so its font never reaches the caption, unlike DevExpress, where
        ''' AppearanceCaption sets the caption's font once its option is on.
        ''' </summary>
        Public ReadOnly Property AppearanceCaption As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            AutoSize = True
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
    End Class

    Public Class SimpleButton
        Inherits Button

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub
    End Class

    ''' <summary>A text box that raises EditValueChanged whenever its text changes.</summary>
    Public Class TextEdit
        Inherits TextBox

        Public Event EditValueChanged As EventHandler

        Public ReadOnly Property Properties As New RepositoryItem()

        ''' <summary>
        ''' Only text is kept: a value set here reads back as its string, and Nothing as an empty
        ''' string, whereas DevExpress gives back the object that was set.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                Text = Convert.ToString(value)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, e)
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Multiline = True
            ScrollBars = ScrollBars.Vertical
        End Sub
    End Class

    Public Class ComboBoxEdit
        Inherits ComboBox

        Public Sub New()
            Properties = New RepositoryItemComboBox(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemComboBox
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Public Sub New()
            Properties = New RepositoryItemCheckEdit(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
    End Class

    Public Class ProgressBarControl
        Inherits ProgressBar

        Public Sub New()
            Properties = New RepositoryItemProgressBar(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemProgressBar

        Public Property Position As Integer
            Get
                Return Value
            End Get
            Set(ByVal position As Integer)
                Value = Math.Max(Minimum, Math.Min(Maximum, position))
            End Set
        End Property
    End Class

    ''' <summary>A message box: the Windows Forms one.</summary>
    Public NotInheritable Class XtraMessageBox
        Private Sub New()
        End Sub

        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.DXErrorProvider

    Public Enum ConditionOperator
        None
        IsNotBlank
        Contains
    End Enum

    Public Enum ErrorType
        [Default]
        Critical
    End Enum

    Public Enum ValidationMode
        Manual
        Auto
    End Enum

    ''' <summary>A rule on an editor's text: not blank, or containing Value1.</summary>
    Public Class ConditionValidationRule
        Public Property ConditionOperator As ConditionOperator
        Public Property ErrorText As String = ""
        Public Property ErrorType As ErrorType
        Public Property Value1 As Object

        Friend Function IsValid(ByVal text As String) As Boolean
            Select Case ConditionOperator
                Case ConditionOperator.IsNotBlank : Return text.Trim() <> ""
                Case ConditionOperator.Contains : Return text.Contains(Convert.ToString(Value1))
                Case Else : Return True
            End Select
        End Function
    End Class

    ''' <summary>Checks the editors its rules name and flags the failing ones through an ErrorProvider.</summary>
    Public Class DXValidationProvider
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly flags As New ErrorProvider()

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>In Auto mode an editor is checked as its text changes and as it loses the focus.</summary>
        Public Property ValidationMode As ValidationMode

        ''' <summary>
        ''' In Manual mode this stub never flags an editor, whereas DevExpress checks such rules
        ''' when Validate is called; ErrorType is kept, but every failure gets the same
        ''' ErrorProvider icon.
        ''' </summary>
        Public Sub SetValidationRule(ByVal control As Control, ByVal rule As ConditionValidationRule)
            Dim check As EventHandler = Sub(sender, e)
                                            If ValidationMode = ValidationMode.Auto Then flags.SetError(control, If(rule.IsValid(control.Text), "", rule.ErrorText))
                                        End Sub
            AddHandler control.TextChanged, check
            AddHandler control.Leave, check
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then flags.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
