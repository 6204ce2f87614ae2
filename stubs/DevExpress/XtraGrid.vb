' Stand-in for DevExpress's XtraGrid, which can't be had here: a read-only Windows Forms grid that
' shows its DataSource, through the columns of its main view where it has any.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    Public Class GridControl
        Inherits DataGridView

        Private _mainView As BaseView

        Public Sub New()
            ' The grid is made read-only here, while DevExpress's GridControl lets its views edit
            ' cells unless they are told not to.
            [ReadOnly] = True
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
        End Sub

        Public ReadOnly Property EmbeddedNavigator As New Navigator()
        Public ReadOnly Property ViewCollection As New List(Of BaseView)()

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(ByVal value As BaseView)
                _mainView = value
                ShowColumns()
            End Set
        End Property

        ''' <summary>One column for each visible column of the main view, in their order; none given, the grid makes its own.</summary>
        Friend Sub ShowColumns()
            Dim view = TryCast(_mainView, GridView)
            Dim shown = If(view Is Nothing, New GridColumn() {}, view.Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToArray())
            Columns.Clear()
            AutoGenerateColumns = (shown.Length = 0)
            For Each column As GridColumn In shown
                ' Every column is a plain text column here, so a Boolean field shows as text
                ' rather than as the check box DevExpress's GridView gives it.
                Columns.Add(New DataGridViewTextBoxColumn With {.Name = column.Name, .HeaderText = column.Caption, .DataPropertyName = column.FieldName})
            Next
        End Sub

        Public Class Navigator
            Public Property Name As String = ""
        End Class
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _gridControl As GridControl

        Public Property Name As String = ""

        Public Property GridControl As GridControl
            Get
                Return _gridControl
            End Get
            Set(ByVal value As GridControl)
                _gridControl = value
                If value IsNot Nothing AndAlso value.MainView Is Me Then value.ShowColumns()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>The columns are all set up now: the grid shows them.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _gridControl IsNot Nothing AndAlso _gridControl.MainView Is Me Then _gridControl.ShowColumns()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridView
        Inherits BaseView

        Public Sub New()
            Columns = New AddingCollection(Of GridColumn)(
                Sub(column)
                    If GridControl IsNot Nothing AndAlso GridControl.MainView Is Me Then GridControl.ShowColumns()
                End Sub)
        End Sub

        Public ReadOnly Property Columns As AddingCollection(Of GridColumn)
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class GridColumn
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property Name As String = ""
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
    End Class

End Namespace
