' Stand-in for DevExpress's XtraTab, which can't be had here: a Windows Forms tab control whose
' SelectedTabPage selects a page; the user clicks the tabs as usual.
Namespace DevExpress.XtraTab

    Public Class XtraTabControl
        Inherits TabControl

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return CType(SelectedTab, XtraTabPage)
            End Get
            Set(ByVal value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property
    End Class

    Public Class XtraTabPage
        Inherits TabPage
    End Class

End Namespace
