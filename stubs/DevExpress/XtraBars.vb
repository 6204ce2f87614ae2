' Stand-in for DevExpress's XtraBars and its Ribbon, which can't be had here: the called members only.
' The ribbon is a tab strip of pages, each a row of group boxes holding one Windows Forms control
' for each item linked to it (a button, a label, or a caption with a drop-down list).
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars

    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    ''' <summary>A command of a ribbon or status bar; each link to it is a control that shows its caption.</summary>
    Public MustInherit Class BarItem
        Inherits Component

        Private _caption As String = ""
        Protected ReadOnly Links As New List(Of Control)()

        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property Glyph As Image
        Public Property LargeGlyph As Image
        ''' <summary>
        ''' Alignment is only kept: links are laid out in the order they were added, whereas
        ''' DevExpress puts Right-aligned status bar items at the right end.
        ''' </summary>
        Public Property Alignment As BarItemLinkAlignment

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                For Each link As Control In Links
                    ShowCaption(link)
                Next
            End Set
        End Property

        Friend Function CreateLink() As Control
            Dim link As Control = NewLink()
            Links.Add(link)
            ShowCaption(link)
            Return link
        End Function

        Protected MustOverride Function NewLink() As Control

        Protected Overridable Sub ShowCaption(ByVal link As Control)
            link.Text = _caption
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        Public Event ItemClick As ItemClickEventHandler

        Protected Overrides Function NewLink() As Control
            ' Glyph and LargeGlyph are read only when the link is made, so a glyph set later never
            ' shows, unlike DevExpress, which repaints its links when they change.
            Dim button As New Button With {.AutoSize = True, .MaximumSize = New Size(72, 0), .Image = If(LargeGlyph, Glyph), .TextImageRelation = TextImageRelation.ImageAboveText}
            AddHandler button.Click, Sub() RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
            Return button
        End Function
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Protected Overrides Function NewLink() As Control
            Return New Label With {.AutoSize = True, .Padding = New Padding(4)}
        End Function
    End Class

    ''' <summary>An editor on the ribbon: its caption and a drop-down list of the image combo box items.</summary>
    Public Class BarEditItem
        Inherits BarItem

        Private _editValue As Object
        Private ReadOnly tips As New ToolTip()

        Public Property Edit As RepositoryItem
        Public Property Width As Integer = 100
        Public Property SuperTip As SuperToolTip

        ''' <summary>The chosen item's value.</summary>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                _editValue = value
                For Each link As Control In Links
                    Dim list As ComboBox = CType(link.Controls(1), ComboBox)
                    list.SelectedItem = list.Items.Cast(Of ImageComboBoxItem)().FirstOrDefault(Function(item) Equals(item.Value, value))
                Next
            End Set
        End Property

        Protected Overrides Function NewLink() As Control
            Dim panel As New FlowLayoutPanel With {.AutoSize = True, .WrapContents = False}
            Dim list As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = Width}
            Dim images = TryCast(Edit, RepositoryItemImageComboBox)
            If images IsNot Nothing Then list.Items.AddRange(images.Items.ToArray())
            ' Picking an item only stores its value and raises no EditValueChanged, unlike the
            ' DevExpress BarEditItem, which raises it.
            AddHandler list.SelectedIndexChanged, Sub() _editValue = CType(list.SelectedItem, ImageComboBoxItem)?.Value
            panel.Controls.Add(New Label With {.AutoSize = True, .Anchor = AnchorStyles.Left})
            panel.Controls.Add(list)
            If SuperTip IsNot Nothing Then tips.SetToolTip(list, SuperTip.ToString())
            Return panel
        End Function

        Protected Overrides Sub ShowCaption(ByVal link As Control)
            link.Controls(0).Text = Caption
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Ribbon

    Public Class RibbonForm
        Inherits Form

        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
    End Class

    ''' <summary>The ribbon: a tab for each page across the top of the form.</summary>
    Public Class RibbonControl
        Inherits Panel

        Private ReadOnly tabs As New TabControl With {.Dock = DockStyle.Fill}

        Public Sub New()
            Dock = DockStyle.Top
            Controls.Add(tabs)
            Pages = New AddingCollection(Of RibbonPage)(Sub(page) tabs.TabPages.Add(page))
        End Sub

        Public ReadOnly Property Pages As AddingCollection(Of RibbonPage)
        Public ReadOnly Property Items As New List(Of BarItem)()
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)()
        ''' <summary>
        ''' These key tips and the application icon are only kept, and nothing shows them, unlike
        ''' the DevExpress ribbon's key tips and application button.
        ''' </summary>
        Public Property ApplicationButtonKeyTip As String = ""
        Public Property ApplicationIcon As Image
        Public Property MaxItemId As Integer
        Public Property StatusBar As RibbonStatusBar

        Public Property SelectedPage As RibbonPage
            Get
                Return CType(tabs.SelectedTab, RibbonPage)
            End Get
            Set(ByVal value As RibbonPage)
                tabs.SelectedTab = value
            End Set
        End Property
    End Class

    Public Class RibbonPage
        Inherits TabPage

        Private ReadOnly row As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}

        Public Sub New()
            Controls.Add(row)
            Groups = New AddingCollection(Of RibbonPageGroup)(Sub(group) row.Controls.Add(group))
        End Sub

        Public ReadOnly Property Groups As AddingCollection(Of RibbonPageGroup)
        Public Property KeyTip As String = ""
    End Class

    Public Class RibbonPageGroup
        Inherits GroupBox

        Private ReadOnly row As New FlowLayoutPanel With {.Location = New Point(2, 14), .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False}

        Public Sub New()
            AutoSize = True
            AutoSizeMode = AutoSizeMode.GrowAndShrink
            Controls.Add(row)
            ItemLinks = New AddingCollection(Of BarItem)(Sub(item) row.Controls.Add(item.CreateLink()))
        End Sub

        Public ReadOnly Property ItemLinks As AddingCollection(Of BarItem)
        Public Property KeyTip As String = ""
    End Class

    ''' <summary>The status bar along the bottom of the form, showing the items linked to it.</summary>
    Public Class RibbonStatusBar
        Inherits FlowLayoutPanel

        Public Sub New()
            Dock = DockStyle.Bottom
            Height = 23
            ItemLinks = New AddingCollection(Of BarItem)(Sub(item) Controls.Add(item.CreateLink()))
        End Sub

        Public ReadOnly Property ItemLinks As AddingCollection(Of BarItem)
        Public Property Ribbon As RibbonControl
    End Class

End Namespace
