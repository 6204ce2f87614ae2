' Holds the declarations of a ribbon form: its WithEvents control and component fields, plus
' private page numbers, item counts and a flag for silent automatic updates. Because the fields
' are declared WithEvents, any method of this class can handle their events through a Handles
' clause. The counters and the flag are plain class-level state, so every method of the form reads
' and writes the same values.
Imports DevExpress.XtraBars
Imports System.Data.SqlServerCe
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports System.Threading
Imports DevExpress.XtraSpellChecker.Parser
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UltraDesktopAlert1 As Infragistics.Win.Misc.UltraDesktopAlert
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The spell checker and the shared dictionary storage are separate components; dictionaries
    ''' kept in a SharedDictionaryStorage are shared by the SpellChecker instances in the
    ''' application.
    ''' </summary>
    Friend WithEvents SpellChecker1 As DevExpress.XtraSpellChecker.SpellChecker
    Friend WithEvents SharedDictionaryStorage1 As DevExpress.XtraSpellChecker.SharedDictionaryStorage
    Friend WithEvents bgbFollowers As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A DataRepeater draws one copy of its item template for each record in its data source, so
    ''' any controls placed in that template repeat once per row.
    ''' </summary>
    Friend WithEvents DataRepeater6 As Microsoft.VisualBasic.PowerPacks.DataRepeater
    Friend WithEvents pbBBlockFollower As System.Windows.Forms.PictureBox
    Friend WithEvents pbFollow As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A BindingSource keeps a current position within its list, and controls bound to it follow
    ''' that position.
    ''' </summary>
    Friend WithEvents TwitterUserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataRepeater7 As Microsoft.VisualBasic.PowerPacks.DataRepeater
    Friend WithEvents lblFriendLocation As System.Windows.Forms.Label
    Friend WithEvents lblFriendDesc As System.Windows.Forms.Label
    Friend WithEvents pbRemoveeFriend As System.Windows.Forms.PictureBox
    Friend WithEvents pbFriend As System.Windows.Forms.PictureBox
    Friend WithEvents lblFriendScreenName As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TwitterFriendBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bbNavTwitterAutoPost As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Integer fields default to 0 in Visual Basic, so each page number and count here reads 0
    ''' until some method assigns it.
    ''' </summary>
    Private pagenum As Integer 'HOME NAV
    Private statuspage As Integer
    Private StatusCount As Integer
    Private MentionCount As Integer
    Private DirectCount As Integer
    Private SentPage As Integer 'SENTBOX NAV
    Private FavoritePage As Integer 'FAVORITING NAV
    Private FavPageNum As Integer
    ''' <summary>
    ''' Defaults to False, so an update counts as not silent until this flag is set.
    ''' </summary>
    Private IsAutoUpdate As Boolean 'Doing a Silent auto update of the data or not
End Class
