' Stand-in for DevExpress's Utils and LookAndFeel parts (appearances, tool tips, skins), which can't
' be had here: the called members only, handing on to Windows Forms.
Namespace DevExpress.Utils

    ''' <summary>A collection whose AddRange and Add tell its owner of each item added.</summary>
    Public Class AddingCollection(Of T)
        Inherits ObjectModel.Collection(Of T)

        Private ReadOnly added As Action(Of T)

        Public Sub New(ByVal added As Action(Of T))
            Me.added = added
        End Sub

        Public Sub AddRange(ByVal items As IEnumerable(Of T))
            For Each item As T In items
                Add(item)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            added(item)
        End Sub
    End Class

    ''' <summary>Font and image of a part of a control; the font reaches the owner once Options.UseFont is set.</summary>
    Public Class AppearanceObject
        Private ReadOnly owner As Control
        Private _font As Font

        Public Sub New(Optional ByVal owner As Control = Nothing)
            Me.owner = owner
            Options = New AppearanceOptions(Me)
        End Sub

        Public ReadOnly Property Options As AppearanceOptions
        Public Property Image As Image

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(ByVal value As Font)
                _font = value
                Apply()
            End Set
        End Property

        Friend Sub Apply()
            If owner IsNot Nothing AndAlso Options.UseFont AndAlso _font IsNot Nothing Then owner.Font = _font
        End Sub
    End Class

    Public Class AppearanceOptions
        Private ReadOnly appearance As AppearanceObject
        Private _useFont As Boolean

        Friend Sub New(ByVal appearance As AppearanceObject)
            Me.appearance = appearance
        End Sub

        Public Property UseImage As Boolean

        Public Property UseFont As Boolean
            Get
                Return _useFont
            End Get
            Set(ByVal value As Boolean)
                _useFont = value
                appearance.Apply()
            End Set
        End Property
    End Class

    ''' <summary>A tool tip made of a title and lines of text.</summary>
    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipItem)()

        Public Overrides Function ToString() As String
            Return String.Join(Environment.NewLine, Items.Select(Function(item) item.Text))
        End Function
    End Class

    Public Class ToolTipItem
        Public Property Text As String = ""
        Public Property LeftIndent As Integer
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class

    Public Class ToolTipTitleItem
        Inherits ToolTipItem
        Public Property Image As Image
    End Class

    ''' <summary>Shows a text when the mouse rests on a control, through a Windows Forms ToolTip.</summary>
    Public Class DefaultToolTipController
        Inherits Component

        Private ReadOnly tips As New ToolTip()

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetToolTip(ByVal control As Control, ByVal text As String)
            tips.SetToolTip(control, text)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then tips.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    ''' <summary>The skin a control asks for; Windows Forms draws its own look, so it is only kept.</summary>
    Public Class UserLookAndFeel
        Public Property SkinName As String = ""
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

    Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
    End Class

End Namespace
