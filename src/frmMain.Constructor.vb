' Builds the main ribbon form, loading paging and count values from saved settings before creating
' its controls, and frees its designer components on disposal.
Imports System.Web
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports TwittX
Imports TwittX.Oauth
Imports Telerik.WinControls
Imports TwittX.LinqtoSqlCe
Imports TwittX.Entities
Imports Microsoft.VisualBasic.VBMath
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient


Partial Public Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer

    Public Sub New()
        ' These values are set before InitializeComponent, so they already hold the saved settings
        ' while the controls are built.
        pagenum = My.Settings.PageNum
        StatusCount =My.Settings.Statuscount 
        MentionCount =My.Settings.MentionCount 
        DirectCount=My.Settings.DirectCount
        SentPage = My.Settings.SentPage
        FavPageNum = My.Settings.FavoritePage
        ' Automatic updating always starts off and is not read from settings.
        IsAutoUpdate = False
        'Final Call to IntializeComponent 
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are only freed on an explicit dispose, and only if the designer created any;
        ' the base class is disposed either way.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
