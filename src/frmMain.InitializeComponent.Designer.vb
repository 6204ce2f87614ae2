Partial Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.UltraDesktopAlert1 = New Infragistics.Win.Misc.UltraDesktopAlert(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.SpellChecker1 = New DevExpress.XtraSpellChecker.SpellChecker
        Me.SharedDictionaryStorage1 = New DevExpress.XtraSpellChecker.SharedDictionaryStorage
        Me.bgbFollowers = New DevExpress.XtraBars.BarButtonItem
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl
        Me.DataRepeater6 = New Microsoft.VisualBasic.PowerPacks.DataRepeater
        Me.pbBBlockFollower = New System.Windows.Forms.PictureBox
        Me.pbFollow = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.TwitterUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label32 = New System.Windows.Forms.Label
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl
        Me.DataRepeater7 = New Microsoft.VisualBasic.PowerPacks.DataRepeater
        Me.lblFriendLocation = New System.Windows.Forms.Label
        Me.lblFriendDesc = New System.Windows.Forms.Label
        Me.pbRemoveeFriend = New System.Windows.Forms.PictureBox
        Me.pbFriend = New System.Windows.Forms.PictureBox
        Me.lblFriendScreenName = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.TwitterFriendBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label30 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.bbNavTwitterAutoPost = New DevExpress.XtraBars.BarButtonItem
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl
        Me.bbUpdateStaus = New DevExpress.XtraBars.BarButtonItem
        Me.TwittXClientDataSet = New TwittXClient.TwittXClientDataSet
        Me.StatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusTableAdapter = New TwittXClient.TwittXClientDataSetTableAdapters.statusTableAdapter
        Me.TableAdapterManager = New TwittXClient.TwittXClientDataSetTableAdapters.TableAdapterManager
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsersTableAdapter = New TwittXClient.TwittXClientDataSetTableAdapters.usersTableAdapter
        Me.StatusUsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusUsersTableAdapter = New TwittXClient.TwittXClientDataSetTableAdapters.StatusUsersTableAdapter
        Me.bwUpdate = New System.ComponentModel.BackgroundWorker
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.xtbHome = New DevExpress.XtraTab.XtraTabPage
        Me.DataRepeater1 = New Microsoft.VisualBasic.PowerPacks.DataRepeater
        Me.Label8 = New System.Windows.Forms.Label
        Me.pbRemove = New System.Windows.Forms.PictureBox
        Me.pbFavorite = New System.Windows.Forms.PictureBox
        Me.pbReply = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.xtbDirectMsgs = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.StatusUsersGridControl = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colindex = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colname = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colscreen_name = New DevExpress.XtraGrid.Columns.GridColumn
        Me.collocation = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescription = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colprofile_image_url = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colprotected = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colfollowers_count = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colText = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colin_reply_to_user_id = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colin_reply_to_status_id = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRelationID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colfriends_count = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colfavourites_count = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colstatuses_count = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNotifications = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIs_Following = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colExpr1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colExpr2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCreated_at = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.cmdRefresh = New DevExpress.XtraEditors.SimpleButton
        Me.txtCharCount = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtDirectMessage = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.cmdClearMessageBox = New DevExpress.XtraEditors.SimpleButton
        Me.cmdUpdate = New DevExpress.XtraEditors.SimpleButton
        Me.txtUpdate = New DevExpress.XtraEditors.MemoEdit
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl
        Me.xtbInbox = New DevExpress.XtraTab.XtraTabPage
        Me.DataRepeater2 = New Microsoft.VisualBasic.PowerPacks.DataRepeater
        Me.Label10 = New System.Windows.Forms.Label
        Me.pbInboxRemove = New System.Windows.Forms.PictureBox
        Me.pbInboxReply = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.xtbSent = New DevExpress.XtraTab.XtraTabPage
        Me.DataRepeater3 = New Microsoft.VisualBasic.PowerPacks.DataRepeater
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.bwDirectMsg = New System.ComponentModel.BackgroundWorker
        Me.bbDirectMsgs = New DevExpress.XtraBars.BarButtonItem
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.SentBoxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SentBoxTableAdapter = New TwittXClient.TwittXClientDataSetTableAdapters.SentBoxTableAdapter
        Me.InboxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InboxTableAdapter = New TwittXClient.TwittXClientDataSetTableAdapters.InboxTableAdapter
        Me.TextLabel1 = New System.Windows.Forms.Label
        Me.InboxBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SentBoxBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.bb_Home = New DevExpress.XtraBars.BarButtonItem
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.cboDirectFollower = New Telerik.WinControls.UI.RadComboBox
        Me.txtDMsgChars = New DevExpress.XtraEditors.TextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtDirectMsgTxt = New DevExpress.XtraEditors.MemoEdit
        Me.cmdSendDMsg = New DevExpress.XtraEditors.SimpleButton
        Me.cmdRefreshDirectMsg = New DevExpress.XtraEditors.SimpleButton
        Me.cmdClearDirectMsg = New DevExpress.XtraEditors.SimpleButton
        Me.xtbLogin = New DevExpress.XtraTab.XtraTabPage
        Me.RadPanel1 = New Telerik.WinControls.UI.RadPanel
        Me.ckRememberMe = New DevExpress.XtraEditors.CheckEdit
        Me.cmdLogin = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.txtPassword = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.txtUsername = New DevExpress.XtraEditors.TextEdit
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Office2007BlackTheme1 = New Telerik.WinControls.Themes.Office2007BlackTheme
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton
        Me.bwLogin = New System.ComponentModel.BackgroundWorker
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.pbLoading = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.bbInbox = New DevExpress.XtraBars.BarButtonItem
        Me.bbSentBox = New DevExpress.XtraBars.BarButtonItem
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.pbSentRemoval = New System.Windows.Forms.PictureBox
        Me.TweetsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TweetsTableAdapter = New TwittXClient.TwittXClientDataSetTableAdapters.TweetsTableAdapter
        Me.TweetsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.bbViewReplies = New DevExpress.XtraBars.BarButtonItem
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ViewUserProfileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewMoreTweetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewHomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.bbUpdateStatus = New DevExpress.XtraBars.BarStaticItem
        Me.bbnewPic = New DevExpress.XtraBars.BarButtonItem
        Me.bbEditProfile = New DevExpress.XtraBars.BarButtonItem
        Me.bwFavorites = New System.ComponentModel.BackgroundWorker
        Me.FavoritesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FavoritesTableAdapter = New TwittXClient.TwittXClientDataSetTableAdapters.FavoritesTableAdapter
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.DataRepeater4 = New Microsoft.VisualBasic.PowerPacks.DataRepeater
        Me.Label15 = New System.Windows.Forms.Label
        Me.pbRemoveFav = New System.Windows.Forms.PictureBox
        Me.pbFavReply = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.bbSettings = New DevExpress.XtraBars.BarButtonItem
        Me.BBClose = New DevExpress.XtraBars.BarButtonItem
        Me.Label18 = New System.Windows.Forms.Label
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.bbAtReplies = New DevExpress.XtraBars.BarButtonItem
        Me.bbLogOut = New DevExpress.XtraBars.BarButtonItem
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.DataRepeater5 = New Microsoft.VisualBasic.PowerPacks.DataRepeater
        Me.Label22 = New System.Windows.Forms.Label
        Me.pbRemoveMention = New System.Windows.Forms.PictureBox
        Me.pbMentionFav = New System.Windows.Forms.PictureBox
        Me.pbMentionReply = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.cmdRefreshMentions = New DevExpress.XtraEditors.SimpleButton
        Me.txtMentionChar = New DevExpress.XtraEditors.TextEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtMentionDirect = New DevExpress.XtraEditors.TextEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.cmdMentionClear = New DevExpress.XtraEditors.SimpleButton
        Me.cmdMentionUpdate = New DevExpress.XtraEditors.SimpleButton
        Me.txtMentionUpdate = New DevExpress.XtraEditors.MemoEdit
        Me.bwMentions = New System.ComponentModel.BackgroundWorker
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl
        Me.Label27 = New System.Windows.Forms.Label
        Me.cmdFavnext = New DevExpress.XtraEditors.SimpleButton
        Me.cmdFavHome = New DevExpress.XtraEditors.SimpleButton
        Me.cmdFavprevious = New DevExpress.XtraEditors.SimpleButton
        Me.bbSearch = New DevExpress.XtraBars.BarButtonItem
        Me.bwRefreshData = New System.ComponentModel.BackgroundWorker
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl
        Me.tmAutoUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.DefaultToolTipController1 = New DevExpress.Utils.DefaultToolTipController(Me.components)
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TwitterUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TwitterFriendBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TwittXClientDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusUsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusUsersGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SentBoxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InboxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InboxBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SentBoxBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TweetsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TweetsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FavoritesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonKeyTip = ""
        Me.RibbonControl.ApplicationIcon = My.Resources.Resources.Twitterxd
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.bb_Home, Me.bbUpdateStaus, Me.bbAtReplies, Me.bbViewReplies, Me.bbDirectMsgs, Me.bbInbox, Me.bbSentBox, Me.bgbFollowers, Me.bbSearch, Me.bbSettings, Me.bbNavTwitterAutoPost, Me.bbLogOut, Me.BBClose, Me.bbEditProfile, Me.bbnewPic, Me.bbUpdateStatus})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 16
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.SelectedPage = Me.RibbonPage1
        Me.RibbonControl.Size = New System.Drawing.Size(920, 134)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonControl.Enabled = False
        '
        'bb_Home
        '
        Me.bb_Home.Caption = "Home"
        Me.bb_Home.Id = 0
        Me.bb_Home.LargeGlyph = My.Resources.Resources.Twitterxd
        Me.bb_Home.Name = "bb_Home"
        '
        'bbUpdateStaus
        '
        Me.bbUpdateStaus.Caption = "Refresh All"
        Me.bbUpdateStaus.Id = 1
        Me.bbUpdateStaus.LargeGlyph = My.Resources.Resources.ExternalRecurrence
        Me.bbUpdateStaus.Name = "bbUpdateStaus"
        '
        'bbAtReplies
        '
        Me.bbAtReplies.Caption = "Mentions / @Replies"
        Me.bbAtReplies.Id = 2
        Me.bbAtReplies.LargeGlyph = My.Resources.Resources.Redo
        Me.bbAtReplies.Name = "bbAtReplies"
        '
        'bbViewReplies
        '
        Me.bbViewReplies.Caption = "Favorites"
        Me.bbViewReplies.Id = 3
        Me.bbViewReplies.LargeGlyph = My.Resources.Resources.filesaveas
        Me.bbViewReplies.Name = "bbViewReplies"
        '
        'bbDirectMsgs
        '
        Me.bbDirectMsgs.Caption = "Direct Messages"
        Me.bbDirectMsgs.Id = 4
        Me.bbDirectMsgs.LargeGlyph = My.Resources.Resources._1
        Me.bbDirectMsgs.Name = "bbDirectMsgs"
        '
        'bbInbox
        '
        Me.bbInbox.Caption = "Inbox"
        Me.bbInbox.Id = 5
        Me.bbInbox.LargeGlyph = My.Resources.Resources._1
        Me.bbInbox.Name = "bbInbox"
        '
        'bbSentBox
        '
        Me.bbSentBox.Caption = "Sent Box"
        Me.bbSentBox.Id = 6
        Me.bbSentBox.LargeGlyph = My.Resources.Resources._1
        Me.bbSentBox.Name = "bbSentBox"
        '
        'bgbFollowers
        '
        Me.bgbFollowers.Caption = "Followers And Friends"
        Me.bgbFollowers.Id = 7
        Me.bgbFollowers.LargeGlyph = My.Resources.Resources.bird_group_16
        Me.bgbFollowers.Name = "bgbFollowers"
        '
        'bbSearch
        '
        Me.bbSearch.Caption = "Search"
        Me.bbSearch.Id = 8
        Me.bbSearch.LargeGlyph = My.Resources.Resources.find
        Me.bbSearch.Name = "bbSearch"
        '
        'bbSettings
        '
        Me.bbSettings.Caption = "Settings"
        Me.bbSettings.Id = 9
        Me.bbSettings.LargeGlyph = My.Resources.Resources.Recurrence
        Me.bbSettings.Name = "bbSettings"
        '
        'bbNavTwitterAutoPost
        '
        Me.bbNavTwitterAutoPost.Caption = "Schedule Posts"
        Me.bbNavTwitterAutoPost.Id = 10
        Me.bbNavTwitterAutoPost.LargeGlyph = My.Resources.Resources.filesaveas1
        Me.bbNavTwitterAutoPost.Name = "bbNavTwitterAutoPost"
        '
        'bbLogOut
        '
        Me.bbLogOut.Caption = "Log Out"
        Me.bbLogOut.Id = 11
        Me.bbLogOut.LargeGlyph = My.Resources.Resources.Cancel21
        Me.bbLogOut.Name = "bbLogOut"
        '
        'BBClose
        '
        Me.BBClose.Caption = "Close"
        Me.BBClose.Id = 12
        Me.BBClose.LargeGlyph = My.Resources.Resources.Cancel21
        Me.BBClose.Name = "BBClose"
        '
        'bbEditProfile
        '
        Me.bbEditProfile.Caption = "Edit Profile"
        Me.bbEditProfile.Id = 13
        Me.bbEditProfile.LargeGlyph = My.Resources.Resources.Recurrence
        Me.bbEditProfile.Name = "bbEditProfile"
        '
        'bbnewPic
        '
        Me.bbnewPic.Caption = "New Picture"
        Me.bbnewPic.Id = 14
        Me.bbnewPic.LargeGlyph = My.Resources.Resources.Twitterxd
        Me.bbnewPic.Name = "bbnewPic"
        '
        'bbUpdateStatus
        '
        Me.bbUpdateStatus.Caption = "Currently Logged Out"
        Me.bbUpdateStatus.Id = 15
        Me.bbUpdateStatus.Name = "bbUpdateStatus"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup4})
        Me.RibbonPage1.KeyTip = ""
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "TwittX"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bb_Home)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bbUpdateStaus)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bbAtReplies)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bbViewReplies)
        Me.RibbonPageGroup1.KeyTip = ""
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Home"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.bbDirectMsgs)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.bbInbox)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.bbSentBox)
        Me.RibbonPageGroup2.KeyTip = ""
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Direct Messages"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.bgbFollowers)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.bbSearch)
        Me.RibbonPageGroup3.KeyTip = ""
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "People"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.bbSettings)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.bbNavTwitterAutoPost)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.bbLogOut)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BBClose)
        Me.RibbonPageGroup4.KeyTip = ""
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Account"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.bbUpdateStatus)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 697)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(920, 23)
        '
        'ClientPanel
        '
        Me.ClientPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ClientPanel.Controls.Add(Me.XtraTabControl1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Name = "ClientPanel"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.xtbLogin, Me.xtbHome, Me.xtbDirectMsgs, Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage4, Me.XtraTabPage3})
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.xtbLogin
        '
        'xtbLogin
        '
        Me.xtbLogin.Controls.Add(Me.RadPanel1)
        Me.xtbLogin.Name = "xtbLogin"
        Me.xtbLogin.Text = "Login"
        '
        'RadPanel1
        '
        Me.RadPanel1.Controls.Add(Me.Label2)
        Me.RadPanel1.Controls.Add(Me.PictureBox3)
        Me.RadPanel1.Controls.Add(Me.GroupControl3)
        Me.RadPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadPanel1.Name = "RadPanel1"
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(20, 16)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox3.Image = My.Resources.Resources.Twitterxd
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(96, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(420, 24)
        Me.Label2.Text = "Welcome To TwittX. Sign In With Your Twitter Account."
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.LabelControl2)
        Me.GroupControl3.Controls.Add(Me.txtUsername)
        Me.GroupControl3.Controls.Add(Me.LabelControl3)
        Me.GroupControl3.Controls.Add(Me.txtPassword)
        Me.GroupControl3.Controls.Add(Me.ckRememberMe)
        Me.GroupControl3.Controls.Add(Me.cmdLogin)
        Me.GroupControl3.Controls.Add(Me.pbLoading)
        Me.GroupControl3.Controls.Add(Me.PictureBox4)
        Me.GroupControl3.Controls.Add(Me.Label13)
        Me.GroupControl3.Controls.Add(Me.SimpleButton3)
        Me.GroupControl3.Controls.Add(Me.PictureBox5)
        Me.GroupControl3.Location = New System.Drawing.Point(20, 96)
        Me.GroupControl3.Size = New System.Drawing.Size(520, 220)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Text = "Sign In"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(16, 36)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl2.Text = "Username:"
        '
        'txtUsername
        '
        Me.txtUsername.Location = New System.Drawing.Point(100, 33)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Size = New System.Drawing.Size(200, 20)
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(16, 66)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl3.Text = "Password:"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(100, 63)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(200, 20)
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'ckRememberMe
        '
        Me.ckRememberMe.Location = New System.Drawing.Point(100, 92)
        Me.ckRememberMe.Name = "ckRememberMe"
        Me.ckRememberMe.Size = New System.Drawing.Size(120, 22)
        Me.ckRememberMe.Properties.Caption = "Remember Me"
        '
        'cmdLogin
        '
        Me.cmdLogin.Location = New System.Drawing.Point(210, 90)
        Me.cmdLogin.Name = "cmdLogin"
        Me.cmdLogin.Size = New System.Drawing.Size(90, 25)
        Me.cmdLogin.Text = "Login"
        '
        'pbLoading
        '
        Me.pbLoading.Location = New System.Drawing.Point(308, 86)
        Me.pbLoading.Name = "pbLoading"
        Me.pbLoading.Size = New System.Drawing.Size(32, 32)
        Me.pbLoading.Image = My.Resources.Resources.loading20
        Me.pbLoading.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbLoading.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(420, 30)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox4.Image = My.Resources.Resources.Twitterxd
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(16, 150)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(300, 32)
        Me.Label13.Text = "Follow The Sample Account SampleUser01 To See More Tweets:"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(320, 152)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(90, 25)
        Me.SimpleButton3.Text = "Follow"
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(420, 150)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox5.Image = My.Resources.Resources.bird_group_16
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'xtbHome
        '
        Me.xtbHome.Controls.Add(Me.GroupControl9)
        Me.xtbHome.Controls.Add(Me.GroupControl1)
        Me.xtbHome.Name = "xtbHome"
        Me.xtbHome.Text = "Home"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.PictureBox2)
        Me.GroupControl1.Controls.Add(Me.txtUpdate)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.txtDirectMessage)
        Me.GroupControl1.Controls.Add(Me.Label6)
        Me.GroupControl1.Controls.Add(Me.txtCharCount)
        Me.GroupControl1.Controls.Add(Me.cmdUpdate)
        Me.GroupControl1.Controls.Add(Me.cmdClearMessageBox)
        Me.GroupControl1.Controls.Add(Me.cmdRefresh)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Size = New System.Drawing.Size(820, 130)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Text = "What Are You Doing?"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(10, 24)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox2.Image = My.Resources.Resources.Twitterxd
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'txtUpdate
        '
        Me.txtUpdate.Location = New System.Drawing.Point(66, 22)
        Me.txtUpdate.Name = "txtUpdate"
        Me.txtUpdate.Size = New System.Drawing.Size(520, 64)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(66, 98)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 16)
        Me.Label5.Text = "Direct Message To:"
        '
        'txtDirectMessage
        '
        Me.txtDirectMessage.Location = New System.Drawing.Point(180, 95)
        Me.txtDirectMessage.Name = "txtDirectMessage"
        Me.txtDirectMessage.Size = New System.Drawing.Size(150, 20)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(350, 98)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 16)
        Me.Label6.Text = "Characters:"
        '
        'txtCharCount
        '
        Me.txtCharCount.Location = New System.Drawing.Point(424, 95)
        Me.txtCharCount.Name = "txtCharCount"
        Me.txtCharCount.Size = New System.Drawing.Size(50, 20)
        Me.txtCharCount.Text = "0"
        Me.txtCharCount.ReadOnly = True
        '
        'cmdUpdate
        '
        Me.cmdUpdate.Location = New System.Drawing.Point(600, 22)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(90, 25)
        Me.cmdUpdate.Text = "Update"
        '
        'cmdClearMessageBox
        '
        Me.cmdClearMessageBox.Location = New System.Drawing.Point(600, 52)
        Me.cmdClearMessageBox.Name = "cmdClearMessageBox"
        Me.cmdClearMessageBox.Size = New System.Drawing.Size(90, 25)
        Me.cmdClearMessageBox.Text = "Clear"
        '
        'cmdRefresh
        '
        Me.cmdRefresh.Location = New System.Drawing.Point(600, 82)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.Size = New System.Drawing.Size(90, 25)
        Me.cmdRefresh.Text = "Refresh"
        Me.cmdRefresh.Image = My.Resources.Resources.ExternalRecurrence
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.DataRepeater1)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Text = "Your Timeline"
        '
        'DataRepeater1
        '
        Me.DataRepeater1.ItemTemplate.Controls.Add(Me.PictureBox1)
        Me.DataRepeater1.ItemTemplate.Controls.Add(Me.Label1)
        Me.DataRepeater1.ItemTemplate.Controls.Add(Me.Label3)
        Me.DataRepeater1.ItemTemplate.Controls.Add(Me.Label4)
        Me.DataRepeater1.ItemTemplate.Controls.Add(Me.Label8)
        Me.DataRepeater1.ItemTemplate.Controls.Add(Me.pbReply)
        Me.DataRepeater1.ItemTemplate.Controls.Add(Me.pbFavorite)
        Me.DataRepeater1.ItemTemplate.Controls.Add(Me.pbRemove)
        Me.DataRepeater1.ItemTemplate.Size = New System.Drawing.Size(600, 72)
        Me.DataRepeater1.ItemTemplate.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataRepeater1.DataSource = Me.StatusBindingSource
        Me.DataRepeater1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataRepeater1.Name = "DataRepeater1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("ImageLocation", Me.StatusBindingSource, "profile_image_url", True))
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(62, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 16)
        Me.Label1.Text = ""
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StatusBindingSource, "name", True))
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(250, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(180, 16)
        Me.Label3.Text = ""
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StatusBindingSource, "screen_name", True))
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(62, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(440, 30)
        Me.Label4.Text = ""
        Me.Label4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StatusBindingSource, "text", True))
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(62, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(240, 16)
        Me.Label8.Text = ""
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StatusBindingSource, "created_at", True))
        '
        'pbReply
        '
        Me.pbReply.Location = New System.Drawing.Point(520, 6)
        Me.pbReply.Name = "pbReply"
        Me.pbReply.Size = New System.Drawing.Size(22, 22)
        Me.pbReply.Image = My.Resources.Resources.Redo
        Me.pbReply.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbReply.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbReply.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbReply.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DefaultToolTipController1.SetToolTip(Me.pbReply, "Reply")
        '
        'pbFavorite
        '
        Me.pbFavorite.Location = New System.Drawing.Point(546, 6)
        Me.pbFavorite.Name = "pbFavorite"
        Me.pbFavorite.Size = New System.Drawing.Size(22, 22)
        Me.pbFavorite.Image = My.Resources.Resources.filesaveas
        Me.pbFavorite.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbFavorite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbFavorite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbFavorite.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DefaultToolTipController1.SetToolTip(Me.pbFavorite, "Add To Favorites")
        '
        'pbRemove
        '
        Me.pbRemove.Location = New System.Drawing.Point(572, 6)
        Me.pbRemove.Name = "pbRemove"
        Me.pbRemove.Size = New System.Drawing.Size(22, 22)
        Me.pbRemove.Image = My.Resources.Resources.Cancel21
        Me.pbRemove.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbRemove.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbRemove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DefaultToolTipController1.SetToolTip(Me.pbRemove, "Remove From The List")
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewUserProfileToolStripMenuItem, Me.ToolStripMenuItem3, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ViewMoreTweetsToolStripMenuItem, Me.ViewHomeToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'ViewUserProfileToolStripMenuItem
        '
        Me.ViewUserProfileToolStripMenuItem.Name = "ViewUserProfileToolStripMenuItem"
        Me.ViewUserProfileToolStripMenuItem.Text = "View User Profile"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Text = "Retweet"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "Unfollow"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Text = "Block"
        '
        'ViewMoreTweetsToolStripMenuItem
        '
        Me.ViewMoreTweetsToolStripMenuItem.Name = "ViewMoreTweetsToolStripMenuItem"
        Me.ViewMoreTweetsToolStripMenuItem.Text = "View More Tweets"
        '
        'ViewHomeToolStripMenuItem
        '
        Me.ViewHomeToolStripMenuItem.Name = "ViewHomeToolStripMenuItem"
        Me.ViewHomeToolStripMenuItem.Text = "View Home"
        '
        'xtbDirectMsgs
        '
        Me.xtbDirectMsgs.Controls.Add(Me.GroupControl10)
        Me.xtbDirectMsgs.Controls.Add(Me.GroupControl2)
        Me.xtbDirectMsgs.Name = "xtbDirectMsgs"
        Me.xtbDirectMsgs.Text = "Direct Messages"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.cboDirectFollower)
        Me.GroupControl2.Controls.Add(Me.Label7)
        Me.GroupControl2.Controls.Add(Me.txtDMsgChars)
        Me.GroupControl2.Controls.Add(Me.txtDirectMsgTxt)
        Me.GroupControl2.Controls.Add(Me.cmdSendDMsg)
        Me.GroupControl2.Controls.Add(Me.cmdClearDirectMsg)
        Me.GroupControl2.Controls.Add(Me.cmdRefreshDirectMsg)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Size = New System.Drawing.Size(820, 140)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Text = "Send A Direct Message"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 28)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl1.Text = "Send To (Followers):"
        '
        'cboDirectFollower
        '
        Me.cboDirectFollower.Location = New System.Drawing.Point(126, 25)
        Me.cboDirectFollower.Name = "cboDirectFollower"
        Me.cboDirectFollower.Size = New System.Drawing.Size(180, 21)
        Me.cboDirectFollower.DataSource = Me.TwitterUserBindingSource
        Me.cboDirectFollower.DisplayMember = "ScreenName"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(330, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 16)
        Me.Label7.Text = "Characters:"
        '
        'txtDMsgChars
        '
        Me.txtDMsgChars.Location = New System.Drawing.Point(404, 25)
        Me.txtDMsgChars.Name = "txtDMsgChars"
        Me.txtDMsgChars.Size = New System.Drawing.Size(50, 20)
        Me.txtDMsgChars.Text = "0"
        Me.txtDMsgChars.ReadOnly = True
        '
        'txtDirectMsgTxt
        '
        Me.txtDirectMsgTxt.Location = New System.Drawing.Point(10, 54)
        Me.txtDirectMsgTxt.Name = "txtDirectMsgTxt"
        Me.txtDirectMsgTxt.Size = New System.Drawing.Size(576, 72)
        '
        'cmdSendDMsg
        '
        Me.cmdSendDMsg.Location = New System.Drawing.Point(600, 24)
        Me.cmdSendDMsg.Name = "cmdSendDMsg"
        Me.cmdSendDMsg.Size = New System.Drawing.Size(90, 25)
        Me.cmdSendDMsg.Text = "Send"
        '
        'cmdClearDirectMsg
        '
        Me.cmdClearDirectMsg.Location = New System.Drawing.Point(600, 54)
        Me.cmdClearDirectMsg.Name = "cmdClearDirectMsg"
        Me.cmdClearDirectMsg.Size = New System.Drawing.Size(90, 25)
        Me.cmdClearDirectMsg.Text = "Clear"
        '
        'cmdRefreshDirectMsg
        '
        Me.cmdRefreshDirectMsg.Location = New System.Drawing.Point(600, 84)
        Me.cmdRefreshDirectMsg.Name = "cmdRefreshDirectMsg"
        Me.cmdRefreshDirectMsg.Size = New System.Drawing.Size(90, 25)
        Me.cmdRefreshDirectMsg.Text = "Refresh"
        Me.cmdRefreshDirectMsg.Image = My.Resources.Resources.ExternalRecurrence
        '
        'GroupControl10
        '
        Me.GroupControl10.Controls.Add(Me.XtraTabControl2)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Text = "Your Messages"
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Controls.AddRange(New System.Windows.Forms.Control() {Me.xtbInbox, Me.xtbSent})
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl2.Name = "XtraTabControl2"
        '
        'xtbInbox
        '
        Me.xtbInbox.Controls.Add(Me.DataRepeater2)
        Me.xtbInbox.Name = "xtbInbox"
        Me.xtbInbox.Text = "Inbox"
        '
        'DataRepeater2
        '
        Me.DataRepeater2.ItemTemplate.Controls.Add(Me.PictureBox6)
        Me.DataRepeater2.ItemTemplate.Controls.Add(Me.Label14)
        Me.DataRepeater2.ItemTemplate.Controls.Add(Me.Label10)
        Me.DataRepeater2.ItemTemplate.Controls.Add(Me.TextLabel1)
        Me.DataRepeater2.ItemTemplate.Controls.Add(Me.pbInboxReply)
        Me.DataRepeater2.ItemTemplate.Controls.Add(Me.pbInboxRemove)
        Me.DataRepeater2.ItemTemplate.Size = New System.Drawing.Size(600, 72)
        Me.DataRepeater2.DataSource = Me.InboxBindingSource1
        Me.DataRepeater2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataRepeater2.Name = "DataRepeater2"
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.DataBindings.Add(New System.Windows.Forms.Binding("ImageLocation", Me.InboxBindingSource1, "profile_image_url", True))
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(62, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(240, 16)
        Me.Label14.Text = ""
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InboxBindingSource1, "sender_screen_name", True))
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(62, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(440, 30)
        Me.Label10.Text = ""
        Me.Label10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InboxBindingSource1, "text", True))
        '
        'TextLabel1
        '
        Me.TextLabel1.Location = New System.Drawing.Point(62, 52)
        Me.TextLabel1.Name = "TextLabel1"
        Me.TextLabel1.Size = New System.Drawing.Size(240, 16)
        Me.TextLabel1.Text = ""
        Me.TextLabel1.ForeColor = System.Drawing.Color.Gray
        Me.TextLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InboxBindingSource1, "created_at", True))
        '
        'pbInboxReply
        '
        Me.pbInboxReply.Location = New System.Drawing.Point(546, 6)
        Me.pbInboxReply.Name = "pbInboxReply"
        Me.pbInboxReply.Size = New System.Drawing.Size(22, 22)
        Me.pbInboxReply.Image = My.Resources.Resources.Redo
        Me.pbInboxReply.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbInboxReply.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbInboxReply.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbInboxReply.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DefaultToolTipController1.SetToolTip(Me.pbInboxReply, "Reply")
        '
        'pbInboxRemove
        '
        Me.pbInboxRemove.Location = New System.Drawing.Point(572, 6)
        Me.pbInboxRemove.Name = "pbInboxRemove"
        Me.pbInboxRemove.Size = New System.Drawing.Size(22, 22)
        Me.pbInboxRemove.Image = My.Resources.Resources.Cancel21
        Me.pbInboxRemove.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbInboxRemove.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbInboxRemove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbInboxRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DefaultToolTipController1.SetToolTip(Me.pbInboxRemove, "Delete This Message")
        '
        'xtbSent
        '
        Me.xtbSent.Controls.Add(Me.DataRepeater3)
        Me.xtbSent.Name = "xtbSent"
        Me.xtbSent.Text = "Sent Box"
        '
        'DataRepeater3
        '
        Me.DataRepeater3.ItemTemplate.Controls.Add(Me.PictureBox10)
        Me.DataRepeater3.ItemTemplate.Controls.Add(Me.Label9)
        Me.DataRepeater3.ItemTemplate.Controls.Add(Me.Label11)
        Me.DataRepeater3.ItemTemplate.Controls.Add(Me.Label12)
        Me.DataRepeater3.ItemTemplate.Controls.Add(Me.pbSentRemoval)
        Me.DataRepeater3.ItemTemplate.Size = New System.Drawing.Size(600, 72)
        Me.DataRepeater3.DataSource = Me.SentBoxBindingSource1
        Me.DataRepeater3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataRepeater3.Name = "DataRepeater3"
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.DataBindings.Add(New System.Windows.Forms.Binding("ImageLocation", Me.SentBoxBindingSource1, "profile_image_url", True))
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(62, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(240, 16)
        Me.Label9.Text = ""
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SentBoxBindingSource1, "recipient_screen_name", True))
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(62, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(440, 30)
        Me.Label11.Text = ""
        Me.Label11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SentBoxBindingSource1, "text", True))
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(62, 52)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(240, 16)
        Me.Label12.Text = ""
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SentBoxBindingSource1, "created_at", True))
        '
        'pbSentRemoval
        '
        Me.pbSentRemoval.Location = New System.Drawing.Point(572, 6)
        Me.pbSentRemoval.Name = "pbSentRemoval"
        Me.pbSentRemoval.Size = New System.Drawing.Size(22, 22)
        Me.pbSentRemoval.Image = My.Resources.Resources.Cancel21
        Me.pbSentRemoval.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbSentRemoval.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbSentRemoval.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbSentRemoval.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DefaultToolTipController1.SetToolTip(Me.pbSentRemoval, "Remove From The List")
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl7)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "Mentions"
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.GroupControl6)
        Me.GroupControl7.Controls.Add(Me.GroupControl5)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Text = "Mentions / @Replies"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.PictureBox11)
        Me.GroupControl5.Controls.Add(Me.txtMentionUpdate)
        Me.GroupControl5.Controls.Add(Me.Label21)
        Me.GroupControl5.Controls.Add(Me.txtMentionDirect)
        Me.GroupControl5.Controls.Add(Me.Label20)
        Me.GroupControl5.Controls.Add(Me.txtMentionChar)
        Me.GroupControl5.Controls.Add(Me.cmdMentionUpdate)
        Me.GroupControl5.Controls.Add(Me.cmdMentionClear)
        Me.GroupControl5.Controls.Add(Me.cmdRefreshMentions)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Size = New System.Drawing.Size(800, 130)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Text = "Reply To Your Mentions"
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(10, 24)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox11.Image = My.Resources.Resources.Redo
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'txtMentionUpdate
        '
        Me.txtMentionUpdate.Location = New System.Drawing.Point(66, 22)
        Me.txtMentionUpdate.Name = "txtMentionUpdate"
        Me.txtMentionUpdate.Size = New System.Drawing.Size(510, 64)
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(66, 98)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(110, 16)
        Me.Label21.Text = "Direct Message To:"
        '
        'txtMentionDirect
        '
        Me.txtMentionDirect.Location = New System.Drawing.Point(180, 95)
        Me.txtMentionDirect.Name = "txtMentionDirect"
        Me.txtMentionDirect.Size = New System.Drawing.Size(150, 20)
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(350, 98)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(70, 16)
        Me.Label20.Text = "Characters:"
        '
        'txtMentionChar
        '
        Me.txtMentionChar.Location = New System.Drawing.Point(424, 95)
        Me.txtMentionChar.Name = "txtMentionChar"
        Me.txtMentionChar.Size = New System.Drawing.Size(50, 20)
        Me.txtMentionChar.Text = "0"
        Me.txtMentionChar.ReadOnly = True
        '
        'cmdMentionUpdate
        '
        Me.cmdMentionUpdate.Location = New System.Drawing.Point(590, 22)
        Me.cmdMentionUpdate.Name = "cmdMentionUpdate"
        Me.cmdMentionUpdate.Size = New System.Drawing.Size(90, 25)
        Me.cmdMentionUpdate.Text = "Update"
        '
        'cmdMentionClear
        '
        Me.cmdMentionClear.Location = New System.Drawing.Point(590, 52)
        Me.cmdMentionClear.Name = "cmdMentionClear"
        Me.cmdMentionClear.Size = New System.Drawing.Size(90, 25)
        Me.cmdMentionClear.Text = "Clear"
        '
        'cmdRefreshMentions
        '
        Me.cmdRefreshMentions.Location = New System.Drawing.Point(590, 82)
        Me.cmdRefreshMentions.Name = "cmdRefreshMentions"
        Me.cmdRefreshMentions.Size = New System.Drawing.Size(90, 25)
        Me.cmdRefreshMentions.Text = "Refresh"
        Me.cmdRefreshMentions.Image = My.Resources.Resources.ExternalRecurrence
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.DataRepeater5)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Text = "Your Mentions"
        '
        'DataRepeater5
        '
        Me.DataRepeater5.ItemTemplate.Controls.Add(Me.PictureBox16)
        Me.DataRepeater5.ItemTemplate.Controls.Add(Me.Label22)
        Me.DataRepeater5.ItemTemplate.Controls.Add(Me.Label23)
        Me.DataRepeater5.ItemTemplate.Controls.Add(Me.Label24)
        Me.DataRepeater5.ItemTemplate.Controls.Add(Me.Label25)
        Me.DataRepeater5.ItemTemplate.Controls.Add(Me.Label26)
        Me.DataRepeater5.ItemTemplate.Controls.Add(Me.pbMentionReply)
        Me.DataRepeater5.ItemTemplate.Controls.Add(Me.pbMentionFav)
        Me.DataRepeater5.ItemTemplate.Controls.Add(Me.pbRemoveMention)
        Me.DataRepeater5.ItemTemplate.Size = New System.Drawing.Size(600, 72)
        Me.DataRepeater5.DataSource = Me.TweetsBindingSource1
        Me.DataRepeater5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataRepeater5.Name = "DataRepeater5"
        '
        'PictureBox16
        '
        Me.PictureBox16.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox16.DataBindings.Add(New System.Windows.Forms.Binding("ImageLocation", Me.TweetsBindingSource1, "profile_image_url", True))
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(62, 4)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(180, 16)
        Me.Label22.Text = ""
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TweetsBindingSource1, "name", True))
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(250, 4)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(180, 16)
        Me.Label23.Text = ""
        Me.Label23.ForeColor = System.Drawing.Color.Gray
        Me.Label23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TweetsBindingSource1, "screen_name", True))
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(62, 22)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(440, 30)
        Me.Label24.Text = ""
        Me.Label24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TweetsBindingSource1, "text", True))
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(62, 52)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(200, 16)
        Me.Label25.Text = ""
        Me.Label25.ForeColor = System.Drawing.Color.Gray
        Me.Label25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TweetsBindingSource1, "created_at", True))
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(270, 52)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(200, 16)
        Me.Label26.Text = ""
        Me.Label26.ForeColor = System.Drawing.Color.Gray
        Me.Label26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TweetsBindingSource1, "location", True))
        '
        'pbMentionReply
        '
        Me.pbMentionReply.Location = New System.Drawing.Point(520, 6)
        Me.pbMentionReply.Name = "pbMentionReply"
        Me.pbMentionReply.Size = New System.Drawing.Size(22, 22)
        Me.pbMentionReply.Image = My.Resources.Resources.Redo
        Me.pbMentionReply.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbMentionReply.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbMentionReply.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbMentionReply.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DefaultToolTipController1.SetToolTip(Me.pbMentionReply, "Reply")
        '
        'pbMentionFav
        '
        Me.pbMentionFav.Location = New System.Drawing.Point(546, 6)
        Me.pbMentionFav.Name = "pbMentionFav"
        Me.pbMentionFav.Size = New System.Drawing.Size(22, 22)
        Me.pbMentionFav.Image = My.Resources.Resources.filesaveas
        Me.pbMentionFav.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbMentionFav.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbMentionFav.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbMentionFav.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DefaultToolTipController1.SetToolTip(Me.pbMentionFav, "Add To Favorites")
        '
        'pbRemoveMention
        '
        Me.pbRemoveMention.Location = New System.Drawing.Point(572, 6)
        Me.pbRemoveMention.Name = "pbRemoveMention"
        Me.pbRemoveMention.Size = New System.Drawing.Size(22, 22)
        Me.pbRemoveMention.Image = My.Resources.Resources.Cancel21
        Me.pbRemoveMention.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbRemoveMention.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbRemoveMention.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbRemoveMention.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DefaultToolTipController1.SetToolTip(Me.pbRemoveMention, "Remove From The List")
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl8)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "Favorites"
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.Label27)
        Me.GroupControl8.Controls.Add(Me.cmdFavprevious)
        Me.GroupControl8.Controls.Add(Me.cmdFavHome)
        Me.GroupControl8.Controls.Add(Me.cmdFavnext)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl8.Size = New System.Drawing.Size(820, 60)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Text = "Browse Your Favorites"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(10, 28)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(200, 16)
        Me.Label27.Text = "Twenty Favorites To A Page:"
        '
        'cmdFavprevious
        '
        Me.cmdFavprevious.Location = New System.Drawing.Point(220, 24)
        Me.cmdFavprevious.Name = "cmdFavprevious"
        Me.cmdFavprevious.Size = New System.Drawing.Size(90, 25)
        Me.cmdFavprevious.Text = "Previous"
        '
        'cmdFavHome
        '
        Me.cmdFavHome.Location = New System.Drawing.Point(316, 24)
        Me.cmdFavHome.Name = "cmdFavHome"
        Me.cmdFavHome.Size = New System.Drawing.Size(90, 25)
        Me.cmdFavHome.Text = "Home"
        '
        'cmdFavnext
        '
        Me.cmdFavnext.Location = New System.Drawing.Point(412, 24)
        Me.cmdFavnext.Name = "cmdFavnext"
        Me.cmdFavnext.Size = New System.Drawing.Size(90, 25)
        Me.cmdFavnext.Text = "Next"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.DataRepeater4)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Text = "Your Favorites"
        '
        'DataRepeater4
        '
        Me.DataRepeater4.ItemTemplate.Controls.Add(Me.PictureBox12)
        Me.DataRepeater4.ItemTemplate.Controls.Add(Me.Label15)
        Me.DataRepeater4.ItemTemplate.Controls.Add(Me.Label16)
        Me.DataRepeater4.ItemTemplate.Controls.Add(Me.Label17)
        Me.DataRepeater4.ItemTemplate.Controls.Add(Me.Label19)
        Me.DataRepeater4.ItemTemplate.Controls.Add(Me.Label18)
        Me.DataRepeater4.ItemTemplate.Controls.Add(Me.pbFavReply)
        Me.DataRepeater4.ItemTemplate.Controls.Add(Me.pbRemoveFav)
        Me.DataRepeater4.ItemTemplate.Size = New System.Drawing.Size(600, 72)
        Me.DataRepeater4.DataSource = Me.FavoritesBindingSource
        Me.DataRepeater4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataRepeater4.Name = "DataRepeater4"
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.DataBindings.Add(New System.Windows.Forms.Binding("ImageLocation", Me.FavoritesBindingSource, "profile_image_url", True))
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(62, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(180, 16)
        Me.Label15.Text = ""
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FavoritesBindingSource, "name", True))
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(250, 4)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(180, 16)
        Me.Label16.Text = ""
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FavoritesBindingSource, "screen_name", True))
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(62, 22)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(440, 30)
        Me.Label17.Text = ""
        Me.Label17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FavoritesBindingSource, "text", True))
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(62, 52)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(200, 16)
        Me.Label19.Text = ""
        Me.Label19.ForeColor = System.Drawing.Color.Gray
        Me.Label19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FavoritesBindingSource, "created_at", True))
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(270, 52)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(200, 16)
        Me.Label18.Text = ""
        Me.Label18.ForeColor = System.Drawing.Color.Gray
        Me.Label18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FavoritesBindingSource, "location", True))
        '
        'pbFavReply
        '
        Me.pbFavReply.Location = New System.Drawing.Point(546, 6)
        Me.pbFavReply.Name = "pbFavReply"
        Me.pbFavReply.Size = New System.Drawing.Size(22, 22)
        Me.pbFavReply.Image = My.Resources.Resources.Redo
        Me.pbFavReply.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbFavReply.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbFavReply.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbFavReply.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DefaultToolTipController1.SetToolTip(Me.pbFavReply, "Reply")
        '
        'pbRemoveFav
        '
        Me.pbRemoveFav.Location = New System.Drawing.Point(572, 6)
        Me.pbRemoveFav.Name = "pbRemoveFav"
        Me.pbRemoveFav.Size = New System.Drawing.Size(22, 22)
        Me.pbRemoveFav.Image = My.Resources.Resources.Cancel21
        Me.pbRemoveFav.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbRemoveFav.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbRemoveFav.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbRemoveFav.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DefaultToolTipController1.SetToolTip(Me.pbRemoveFav, "Remove From Favorites")
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.GroupControl11)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Text = "Followers"
        '
        'GroupControl11
        '
        Me.GroupControl11.Controls.Add(Me.GroupControl13)
        Me.GroupControl11.Controls.Add(Me.GroupControl12)
        Me.GroupControl11.Controls.Add(Me.PictureBox8)
        Me.GroupControl11.Controls.Add(Me.Label30)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Text = "Followers And Friends"
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(10, 22)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox8.Image = My.Resources.Resources.bird_group_16
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(40, 26)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(500, 16)
        Me.Label30.Text = "People Who Follow You, And People You Follow."
        '
        'GroupControl12
        '
        Me.GroupControl12.Controls.Add(Me.DataRepeater6)
        Me.GroupControl12.Location = New System.Drawing.Point(6, 50)
        Me.GroupControl12.Size = New System.Drawing.Size(400, 560)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Text = "Your Followers"
        Me.GroupControl12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'DataRepeater6
        '
        Me.DataRepeater6.ItemTemplate.Controls.Add(Me.PictureBox9)
        Me.DataRepeater6.ItemTemplate.Controls.Add(Me.Label32)
        Me.DataRepeater6.ItemTemplate.Controls.Add(Me.pbFollow)
        Me.DataRepeater6.ItemTemplate.Controls.Add(Me.pbBBlockFollower)
        Me.DataRepeater6.ItemTemplate.Size = New System.Drawing.Size(370, 60)
        Me.DataRepeater6.DataSource = Me.TwitterUserBindingSource
        Me.DataRepeater6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataRepeater6.Name = "DataRepeater6"
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.DataBindings.Add(New System.Windows.Forms.Binding("ImageLocation", Me.TwitterUserBindingSource, "ProfileImageUri", True))
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(62, 8)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(220, 16)
        Me.Label32.Text = ""
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label32.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TwitterUserBindingSource, "ScreenName", True))
        '
        'pbFollow
        '
        Me.pbFollow.Location = New System.Drawing.Point(310, 6)
        Me.pbFollow.Name = "pbFollow"
        Me.pbFollow.Size = New System.Drawing.Size(22, 22)
        Me.pbFollow.Image = My.Resources.Resources.Redo
        Me.pbFollow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbFollow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbFollow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbFollow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DefaultToolTipController1.SetToolTip(Me.pbFollow, "Follow")
        '
        'pbBBlockFollower
        '
        Me.pbBBlockFollower.Location = New System.Drawing.Point(336, 6)
        Me.pbBBlockFollower.Name = "pbBBlockFollower"
        Me.pbBBlockFollower.Size = New System.Drawing.Size(22, 22)
        Me.pbBBlockFollower.Image = My.Resources.Resources.Cancel21
        Me.pbBBlockFollower.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbBBlockFollower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbBBlockFollower.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBBlockFollower.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DefaultToolTipController1.SetToolTip(Me.pbBBlockFollower, "Block")
        '
        'GroupControl13
        '
        Me.GroupControl13.Controls.Add(Me.DataRepeater7)
        Me.GroupControl13.Location = New System.Drawing.Point(412, 50)
        Me.GroupControl13.Size = New System.Drawing.Size(408, 560)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Text = "Your Friends"
        Me.GroupControl13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'DataRepeater7
        '
        Me.DataRepeater7.ItemTemplate.Controls.Add(Me.pbFriend)
        Me.DataRepeater7.ItemTemplate.Controls.Add(Me.lblFriendScreenName)
        Me.DataRepeater7.ItemTemplate.Controls.Add(Me.Label28)
        Me.DataRepeater7.ItemTemplate.Controls.Add(Me.lblFriendLocation)
        Me.DataRepeater7.ItemTemplate.Controls.Add(Me.lblFriendDesc)
        Me.DataRepeater7.ItemTemplate.Controls.Add(Me.Label29)
        Me.DataRepeater7.ItemTemplate.Controls.Add(Me.pbRemoveeFriend)
        Me.DataRepeater7.ItemTemplate.Size = New System.Drawing.Size(380, 90)
        Me.DataRepeater7.DataSource = Me.TwitterFriendBindingSource
        Me.DataRepeater7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataRepeater7.Name = "DataRepeater7"
        '
        'pbFriend
        '
        Me.pbFriend.Location = New System.Drawing.Point(6, 6)
        Me.pbFriend.Name = "pbFriend"
        Me.pbFriend.Size = New System.Drawing.Size(48, 48)
        Me.pbFriend.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbFriend.DataBindings.Add(New System.Windows.Forms.Binding("ImageLocation", Me.TwitterFriendBindingSource, "ProfileImageUri", True))
        '
        'lblFriendScreenName
        '
        Me.lblFriendScreenName.Location = New System.Drawing.Point(62, 4)
        Me.lblFriendScreenName.Name = "lblFriendScreenName"
        Me.lblFriendScreenName.Size = New System.Drawing.Size(150, 16)
        Me.lblFriendScreenName.Text = ""
        Me.lblFriendScreenName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFriendScreenName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TwitterFriendBindingSource, "ScreenName", True))
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(216, 4)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(130, 16)
        Me.Label28.Text = ""
        Me.Label28.ForeColor = System.Drawing.Color.Gray
        Me.Label28.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TwitterFriendBindingSource, "UserName", True))
        '
        'lblFriendLocation
        '
        Me.lblFriendLocation.Location = New System.Drawing.Point(62, 22)
        Me.lblFriendLocation.Name = "lblFriendLocation"
        Me.lblFriendLocation.Size = New System.Drawing.Size(150, 16)
        Me.lblFriendLocation.Text = ""
        Me.lblFriendLocation.ForeColor = System.Drawing.Color.Gray
        Me.lblFriendLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TwitterFriendBindingSource, "Location", True))
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(216, 22)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(130, 16)
        Me.Label29.Text = ""
        Me.Label29.ForeColor = System.Drawing.Color.Gray
        Me.Label29.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TwitterFriendBindingSource, "NumberOfFollowers", True))
        '
        'lblFriendDesc
        '
        Me.lblFriendDesc.Location = New System.Drawing.Point(62, 40)
        Me.lblFriendDesc.Name = "lblFriendDesc"
        Me.lblFriendDesc.Size = New System.Drawing.Size(280, 44)
        Me.lblFriendDesc.Text = ""
        Me.lblFriendDesc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TwitterFriendBindingSource, "Description", True))
        '
        'pbRemoveeFriend
        '
        Me.pbRemoveeFriend.Location = New System.Drawing.Point(350, 6)
        Me.pbRemoveeFriend.Name = "pbRemoveeFriend"
        Me.pbRemoveeFriend.Size = New System.Drawing.Size(22, 22)
        Me.pbRemoveeFriend.Image = My.Resources.Resources.Cancel21
        Me.pbRemoveeFriend.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbRemoveeFriend.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbRemoveeFriend.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbRemoveeFriend.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DefaultToolTipController1.SetToolTip(Me.pbRemoveeFriend, "Stop Following")
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.StatusUsersGridControl)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Text = "Statuses And Users"
        '
        'StatusUsersGridControl
        '
        Me.StatusUsersGridControl.DataSource = Me.StatusUsersBindingSource
        Me.StatusUsersGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatusUsersGridControl.EmbeddedNavigator.Name = ""
        Me.StatusUsersGridControl.MainView = Me.GridView1
        Me.StatusUsersGridControl.Name = "StatusUsersGridControl"
        Me.StatusUsersGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView2})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colindex, Me.colid, Me.colname, Me.colscreen_name, Me.collocation, Me.coldescription, Me.colprofile_image_url, Me.colprotected, Me.colfollowers_count, Me.colText, Me.colin_reply_to_user_id, Me.colin_reply_to_status_id, Me.colRelationID, Me.colfriends_count, Me.colfavourites_count, Me.colstatuses_count, Me.colNotifications, Me.colIs_Following, Me.colExpr1, Me.colExpr2, Me.colCreated_at})
        Me.GridView1.GridControl = Me.StatusUsersGridControl
        Me.GridView1.Name = "GridView1"
        '
        'colindex
        '
        Me.colindex.Caption = "index"
        Me.colindex.FieldName = "index"
        Me.colindex.Name = "colindex"
        Me.colindex.Visible = True
        Me.colindex.VisibleIndex = 0
        '
        'colid
        '
        Me.colid.Caption = "id"
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 1
        '
        'colname
        '
        Me.colname.Caption = "name"
        Me.colname.FieldName = "name"
        Me.colname.Name = "colname"
        Me.colname.Visible = True
        Me.colname.VisibleIndex = 2
        '
        'colscreen_name
        '
        Me.colscreen_name.Caption = "screen_name"
        Me.colscreen_name.FieldName = "screen_name"
        Me.colscreen_name.Name = "colscreen_name"
        Me.colscreen_name.Visible = True
        Me.colscreen_name.VisibleIndex = 3
        '
        'collocation
        '
        Me.collocation.Caption = "location"
        Me.collocation.FieldName = "location"
        Me.collocation.Name = "collocation"
        Me.collocation.Visible = True
        Me.collocation.VisibleIndex = 4
        '
        'coldescription
        '
        Me.coldescription.Caption = "description"
        Me.coldescription.FieldName = "description"
        Me.coldescription.Name = "coldescription"
        Me.coldescription.Visible = True
        Me.coldescription.VisibleIndex = 5
        '
        'colprofile_image_url
        '
        Me.colprofile_image_url.Caption = "profile_image_url"
        Me.colprofile_image_url.FieldName = "profile_image_url"
        Me.colprofile_image_url.Name = "colprofile_image_url"
        Me.colprofile_image_url.Visible = True
        Me.colprofile_image_url.VisibleIndex = 6
        '
        'colprotected
        '
        Me.colprotected.Caption = "protected"
        Me.colprotected.FieldName = "protected"
        Me.colprotected.Name = "colprotected"
        Me.colprotected.Visible = True
        Me.colprotected.VisibleIndex = 7
        '
        'colfollowers_count
        '
        Me.colfollowers_count.Caption = "followers_count"
        Me.colfollowers_count.FieldName = "followers_count"
        Me.colfollowers_count.Name = "colfollowers_count"
        Me.colfollowers_count.Visible = True
        Me.colfollowers_count.VisibleIndex = 8
        '
        'colText
        '
        Me.colText.Caption = "Text"
        Me.colText.FieldName = "Text"
        Me.colText.Name = "colText"
        Me.colText.Visible = True
        Me.colText.VisibleIndex = 9
        '
        'colin_reply_to_user_id
        '
        Me.colin_reply_to_user_id.Caption = "in_reply_to_user_id"
        Me.colin_reply_to_user_id.FieldName = "in_reply_to_user_id"
        Me.colin_reply_to_user_id.Name = "colin_reply_to_user_id"
        Me.colin_reply_to_user_id.Visible = True
        Me.colin_reply_to_user_id.VisibleIndex = 10
        '
        'colin_reply_to_status_id
        '
        Me.colin_reply_to_status_id.Caption = "in_reply_to_status_id"
        Me.colin_reply_to_status_id.FieldName = "in_reply_to_status_id"
        Me.colin_reply_to_status_id.Name = "colin_reply_to_status_id"
        Me.colin_reply_to_status_id.Visible = True
        Me.colin_reply_to_status_id.VisibleIndex = 11
        '
        'colRelationID
        '
        Me.colRelationID.Caption = "RelationID"
        Me.colRelationID.FieldName = "RelationID"
        Me.colRelationID.Name = "colRelationID"
        Me.colRelationID.Visible = True
        Me.colRelationID.VisibleIndex = 12
        '
        'colfriends_count
        '
        Me.colfriends_count.Caption = "friends_count"
        Me.colfriends_count.FieldName = "friends_count"
        Me.colfriends_count.Name = "colfriends_count"
        Me.colfriends_count.Visible = True
        Me.colfriends_count.VisibleIndex = 13
        '
        'colfavourites_count
        '
        Me.colfavourites_count.Caption = "favourites_count"
        Me.colfavourites_count.FieldName = "favourites_count"
        Me.colfavourites_count.Name = "colfavourites_count"
        Me.colfavourites_count.Visible = True
        Me.colfavourites_count.VisibleIndex = 14
        '
        'colstatuses_count
        '
        Me.colstatuses_count.Caption = "statuses_count"
        Me.colstatuses_count.FieldName = "statuses_count"
        Me.colstatuses_count.Name = "colstatuses_count"
        Me.colstatuses_count.Visible = True
        Me.colstatuses_count.VisibleIndex = 15
        '
        'colNotifications
        '
        Me.colNotifications.Caption = "Notifications"
        Me.colNotifications.FieldName = "Notifications"
        Me.colNotifications.Name = "colNotifications"
        Me.colNotifications.Visible = True
        Me.colNotifications.VisibleIndex = 16
        '
        'colIs_Following
        '
        Me.colIs_Following.Caption = "Is_Following"
        Me.colIs_Following.FieldName = "Is_Following"
        Me.colIs_Following.Name = "colIs_Following"
        Me.colIs_Following.Visible = True
        Me.colIs_Following.VisibleIndex = 17
        '
        'colExpr1
        '
        Me.colExpr1.Caption = "Expr1"
        Me.colExpr1.FieldName = "Expr1"
        Me.colExpr1.Name = "colExpr1"
        Me.colExpr1.Visible = True
        Me.colExpr1.VisibleIndex = 18
        '
        'colExpr2
        '
        Me.colExpr2.Caption = "Expr2"
        Me.colExpr2.FieldName = "Expr2"
        Me.colExpr2.Name = "colExpr2"
        Me.colExpr2.Visible = True
        Me.colExpr2.VisibleIndex = 19
        '
        'colCreated_at
        '
        Me.colCreated_at.Caption = "Created_at"
        Me.colCreated_at.FieldName = "Created_at"
        Me.colCreated_at.Name = "colCreated_at"
        Me.colCreated_at.Visible = True
        Me.colCreated_at.VisibleIndex = 20
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.StatusUsersGridControl
        Me.GridView2.Name = "GridView2"
        '
        'TwittXClientDataSet
        '
        Me.TwittXClientDataSet.DataSetName = "TwittXClientDataSet"
        Me.TwittXClientDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StatusBindingSource
        '
        Me.StatusBindingSource.DataMember = "status"
        Me.StatusBindingSource.DataSource = Me.TwittXClientDataSet
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "users"
        Me.UsersBindingSource.DataSource = Me.TwittXClientDataSet
        '
        'StatusUsersBindingSource
        '
        Me.StatusUsersBindingSource.DataMember = "StatusUsers"
        Me.StatusUsersBindingSource.DataSource = Me.TwittXClientDataSet
        '
        'SentBoxBindingSource
        '
        Me.SentBoxBindingSource.DataMember = "SentBox"
        Me.SentBoxBindingSource.DataSource = Me.TwittXClientDataSet
        '
        'SentBoxBindingSource1
        '
        Me.SentBoxBindingSource1.DataMember = "SentBox"
        Me.SentBoxBindingSource1.DataSource = Me.TwittXClientDataSet
        '
        'InboxBindingSource
        '
        Me.InboxBindingSource.DataMember = "Inbox"
        Me.InboxBindingSource.DataSource = Me.TwittXClientDataSet
        '
        'InboxBindingSource1
        '
        Me.InboxBindingSource1.DataMember = "Inbox"
        Me.InboxBindingSource1.DataSource = Me.TwittXClientDataSet
        '
        'TweetsBindingSource
        '
        Me.TweetsBindingSource.DataMember = "Tweets"
        Me.TweetsBindingSource.DataSource = Me.TwittXClientDataSet
        '
        'TweetsBindingSource1
        '
        Me.TweetsBindingSource1.DataMember = "Tweets"
        Me.TweetsBindingSource1.DataSource = Me.TwittXClientDataSet
        '
        'FavoritesBindingSource
        '
        Me.FavoritesBindingSource.DataMember = "Favorites"
        Me.FavoritesBindingSource.DataSource = Me.TwittXClientDataSet
        '
        'TwitterUserBindingSource
        '
        Me.TwitterUserBindingSource.DataSource = GetType(TwittXFramework.TwittX.Client.TwitterUser)
        '
        'TwitterFriendBindingSource
        '
        Me.TwitterFriendBindingSource.DataSource = GetType(TwittXFramework.TwittX.Client.TwitterUser)
        '
        'StatusTableAdapter
        '
        Me.StatusTableAdapter.ClearBeforeFill = True
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'StatusUsersTableAdapter
        '
        Me.StatusUsersTableAdapter.ClearBeforeFill = True
        '
        'SentBoxTableAdapter
        '
        Me.SentBoxTableAdapter.ClearBeforeFill = True
        '
        'InboxTableAdapter
        '
        Me.InboxTableAdapter.ClearBeforeFill = True
        '
        'TweetsTableAdapter
        '
        Me.TweetsTableAdapter.ClearBeforeFill = True
        '
        'FavoritesTableAdapter
        '
        Me.FavoritesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.InboxTableAdapter = Me.InboxTableAdapter
        Me.TableAdapterManager.statusTableAdapter = Me.StatusTableAdapter
        Me.TableAdapterManager.TweetsTableAdapter = Me.TweetsTableAdapter
        '
        'tmAutoUpdate
        '
        Me.tmAutoUpdate.Enabled = Global.TwittXClient.My.MySettings.Default.AutoEnabled
        Me.tmAutoUpdate.Interval = Math.Max(1, Global.TwittXClient.My.MySettings.Default.AutoInterval)
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Blue"
        '
        'SpellChecker1
        '
        Me.SpellChecker1.UseSharedDictionaries = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(920, 720)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmMain"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "TwittX"
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TwitterUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TwitterFriendBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TwittXClientDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusUsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusUsersGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SentBoxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InboxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InboxBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SentBoxBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TweetsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TweetsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FavoritesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
