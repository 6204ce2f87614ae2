<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMyProfile
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim tipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim superToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim toolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMyProfile))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule8 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl
        Me.bbSave = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem
        Me.bbCancel = New DevExpress.XtraBars.BarButtonItem
        Me.cboInterval = New DevExpress.XtraBars.BarEditItem
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.bbSaveSettings = New DevExpress.XtraBars.BarButtonItem
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.cmdClear = New DevExpress.XtraEditors.SimpleButton
        Me.cmdUpdateProfile = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.txtWebsite = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.txtLocation = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.txtEmailAdd = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.txtName = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.cmdUpdateProImg = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.cmdUpdateDevice = New DevExpress.XtraEditors.SimpleButton
        Me.cboDevice = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.txtProfileBackColor = New DevExpress.XtraEditors.TextEdit
        Me.cmdClearColors = New DevExpress.XtraEditors.SimpleButton
        Me.cmdUpdateColors = New DevExpress.XtraEditors.SimpleButton
        Me.txtSideBarBorder = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.txtTextColor = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.txtSideBarFill = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.txtLinkColor = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.pbProfileImage = New System.Windows.Forms.PictureBox
        Me.pbLoading = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ofdProfileImage = New System.Windows.Forms.OpenFileDialog
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.txtDescription = New DevExpress.XtraEditors.MemoEdit
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.bwSavePImage = New System.ComponentModel.BackgroundWorker
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientPanel.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtWebsite.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmailAdd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.cboDevice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtProfileBackColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSideBarBorder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTextColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSideBarFill.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLinkColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbProfileImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLoading, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonKeyTip = ""
        Me.RibbonControl.ApplicationIcon = My.Resources.Resources._1
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.bbSave, Me.BarButtonItem2, Me.bbCancel, Me.cboInterval, Me.bbSaveSettings})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 6
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox1})
        Me.RibbonControl.SelectedPage = Me.RibbonPage1
        Me.RibbonControl.Size = New System.Drawing.Size(481, 148)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'bbSave
        '
        Me.bbSave.Caption = "Save Profile"
        Me.bbSave.Id = 0
        Me.bbSave.LargeGlyph = My.Resources.Resources.filesaveas
        Me.bbSave.Name = "bbSave"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Close Me"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.LargeGlyph = My.Resources.Resources.Cancel21
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'bbCancel
        '
        Me.bbCancel.Caption = "Cancel Changes"
        Me.bbCancel.Id = 2
        Me.bbCancel.LargeGlyph = My.Resources.Resources.Redo
        Me.bbCancel.Name = "bbCancel"
        '
        'cboInterval
        '
        Me.cboInterval.Caption = "Select Interval:"
        Me.cboInterval.Edit = Me.RepositoryItemImageComboBox1
        Me.cboInterval.Id = 4
        Me.cboInterval.Name = "cboInterval"
        tipTitleItem1.Appearance.Image = My.Resources.Resources.Recurrence
        tipTitleItem1.Appearance.Options.UseImage = True
        tipTitleItem1.Image = My.Resources.Resources.Recurrence
        tipTitleItem1.Text = "Remember To Save Auto update Settings"
        superToolTip1.Items.Add(tipTitleItem1)
        toolTipItem1.LeftIndent = 6
        toolTipItem1.Text = "Please remember to save your Auto Update settings prior to closing this window or" & _
            " changes will not take effect."
        superToolTip1.Items.Add(toolTipItem1)
        Me.cboInterval.SuperTip = superToolTip1
        Me.cboInterval.Width = 110
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Every 3 Min", CType(150000, Object), 52), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Every 5 Min", CType(250000, Object), 52), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Every 7 Min", CType(400000, Object), 52), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Every 10 Min", CType(600000, Object), 52), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Disable Auto", CType(0, Object), 71)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        Me.RepositoryItemImageComboBox1.SmallImages = Me.ImageList1
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "applications.png")
        Me.ImageList1.Images.SetKeyName(1, "audio_file.png")
        Me.ImageList1.Images.SetKeyName(2, "back.png")
        Me.ImageList1.Images.SetKeyName(3, "button_cancel.png")
        Me.ImageList1.Images.SetKeyName(4, "button_ok.png")
        Me.ImageList1.Images.SetKeyName(5, "Cancel2.png")
        Me.ImageList1.Images.SetKeyName(6, "cd.png")
        Me.ImageList1.Images.SetKeyName(7, "cdimage.png")
        Me.ImageList1.Images.SetKeyName(8, "cdr.png")
        Me.ImageList1.Images.SetKeyName(9, "clock.png")
        Me.ImageList1.Images.SetKeyName(10, "computer.png")
        Me.ImageList1.Images.SetKeyName(11, "configuration_settings.png")
        Me.ImageList1.Images.SetKeyName(12, "control_panel.png")
        Me.ImageList1.Images.SetKeyName(13, "Credit_Card.png")
        Me.ImageList1.Images.SetKeyName(14, "desktop.png")
        Me.ImageList1.Images.SetKeyName(15, "down.png")
        Me.ImageList1.Images.SetKeyName(16, "ErrorCircle.png")
        Me.ImageList1.Images.SetKeyName(17, "exec.png")
        Me.ImageList1.Images.SetKeyName(18, "Favorites.png")
        Me.ImageList1.Images.SetKeyName(19, "favorits.png")
        Me.ImageList1.Images.SetKeyName(20, "file_locked.png")
        Me.ImageList1.Images.SetKeyName(21, "filefind.png")
        Me.ImageList1.Images.SetKeyName(22, "files2.png")
        Me.ImageList1.Images.SetKeyName(23, "files.png")
        Me.ImageList1.Images.SetKeyName(24, "files_edit.png")
        Me.ImageList1.Images.SetKeyName(25, "files_text.png")
        Me.ImageList1.Images.SetKeyName(26, "filesaveas.png")
        Me.ImageList1.Images.SetKeyName(27, "find.png")
        Me.ImageList1.Images.SetKeyName(28, "floppy.png")
        Me.ImageList1.Images.SetKeyName(29, "folder_app2.png")
        Me.ImageList1.Images.SetKeyName(30, "folder_blue.png")
        Me.ImageList1.Images.SetKeyName(31, "folder_documents.png")
        Me.ImageList1.Images.SetKeyName(32, "folder_downloads.png")
        Me.ImageList1.Images.SetKeyName(33, "folder_edit.png")
        Me.ImageList1.Images.SetKeyName(34, "folder_favorits.png")
        Me.ImageList1.Images.SetKeyName(35, "folder_find.png")
        Me.ImageList1.Images.SetKeyName(36, "folder_grape.png")
        Me.ImageList1.Images.SetKeyName(37, "folder_gray.png")
        Me.ImageList1.Images.SetKeyName(38, "folder_green.png")
        Me.ImageList1.Images.SetKeyName(39, "folder_home.png")
        Me.ImageList1.Images.SetKeyName(40, "folder_html.png")
        Me.ImageList1.Images.SetKeyName(41, "folder_locked.png")
        Me.ImageList1.Images.SetKeyName(42, "folder_movies.png")
        Me.ImageList1.Images.SetKeyName(43, "folder_red.png")
        Me.ImageList1.Images.SetKeyName(44, "folder_sound.png")
        Me.ImageList1.Images.SetKeyName(45, "folder_temporary.png")
        Me.ImageList1.Images.SetKeyName(46, "folder_yellow.png")
        Me.ImageList1.Images.SetKeyName(47, "forward.png")
        Me.ImageList1.Images.SetKeyName(48, "hard_disk.png")
        Me.ImageList1.Images.SetKeyName(49, "help1.png")
        Me.ImageList1.Images.SetKeyName(50, "home1.png")
        Me.ImageList1.Images.SetKeyName(51, "InfoBox.png")
        Me.ImageList1.Images.SetKeyName(52, "link1.png")
        Me.ImageList1.Images.SetKeyName(53, "link2.png")
        Me.ImageList1.Images.SetKeyName(54, "lock.png")
        Me.ImageList1.Images.SetKeyName(55, "lock_file.png")
        Me.ImageList1.Images.SetKeyName(56, "lockoverlay.png")
        Me.ImageList1.Images.SetKeyName(57, "mail.png")
        Me.ImageList1.Images.SetKeyName(58, "Money.png")
        Me.ImageList1.Images.SetKeyName(59, "Money_Bag.png")
        Me.ImageList1.Images.SetKeyName(60, "Money_Calculator.png")
        Me.ImageList1.Images.SetKeyName(61, "Money_Pig1.png")
        Me.ImageList1.Images.SetKeyName(62, "Money_Pig.png")
        Me.ImageList1.Images.SetKeyName(63, "Money_Safe1.png")
        Me.ImageList1.Images.SetKeyName(64, "Money_Safe.png")
        Me.ImageList1.Images.SetKeyName(65, "Money_Transportation.png")
        Me.ImageList1.Images.SetKeyName(66, "music_cd.png")
        Me.ImageList1.Images.SetKeyName(67, "network.png")
        Me.ImageList1.Images.SetKeyName(68, "network_downloads.png")
        Me.ImageList1.Images.SetKeyName(69, "network_find.png")
        Me.ImageList1.Images.SetKeyName(70, "network_group.png")
        Me.ImageList1.Images.SetKeyName(71, "network_offline.png")
        Me.ImageList1.Images.SetKeyName(72, "network_online.png")
        Me.ImageList1.Images.SetKeyName(73, "network_uploads.png")
        Me.ImageList1.Images.SetKeyName(74, "OKShield.png")
        Me.ImageList1.Images.SetKeyName(75, "private.png")
        Me.ImageList1.Images.SetKeyName(76, "programs.png")
        Me.ImageList1.Images.SetKeyName(77, "Purse.png")
        Me.ImageList1.Images.SetKeyName(78, "Search2.png")
        Me.ImageList1.Images.SetKeyName(79, "Search.png")
        Me.ImageList1.Images.SetKeyName(80, "sharing_overlay.png")
        Me.ImageList1.Images.SetKeyName(81, "sharing_overlay_blue.png")
        Me.ImageList1.Images.SetKeyName(82, "sound.png")
        Me.ImageList1.Images.SetKeyName(83, "trash.png")
        Me.ImageList1.Images.SetKeyName(84, "trash_full.png")
        Me.ImageList1.Images.SetKeyName(85, "unlock.png")
        Me.ImageList1.Images.SetKeyName(86, "up.png")
        Me.ImageList1.Images.SetKeyName(87, "video.png")
        Me.ImageList1.Images.SetKeyName(88, "Wait.png")
        Me.ImageList1.Images.SetKeyName(89, "web_file.png")
        Me.ImageList1.Images.SetKeyName(90, "work_group.png")
        '
        'bbSaveSettings
        '
        Me.bbSaveSettings.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.bbSaveSettings.Caption = "Save Setting"
        Me.bbSaveSettings.Glyph = My.Resources.Resources.filesaveas1
        Me.bbSaveSettings.Id = 5
        Me.bbSaveSettings.Name = "bbSaveSettings"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup4})
        Me.RibbonPage1.KeyTip = ""
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Main Menu"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bbSave)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.KeyTip = ""
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Main Menu"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.bbCancel)
        Me.RibbonPageGroup2.KeyTip = ""
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Cancel"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.cboInterval)
        Me.RibbonPageGroup3.KeyTip = ""
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Update Settings"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.bbSaveSettings)
        Me.RibbonPageGroup4.KeyTip = ""
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Save Interval"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 710)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(481, 23)
        '
        'ClientPanel
        '
        Me.ClientPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ClientPanel.Controls.Add(Me.GroupControl1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Location = New System.Drawing.Point(0, 148)
        Me.ClientPanel.Name = "ClientPanel"
        Me.ClientPanel.Size = New System.Drawing.Size(481, 562)
        Me.ClientPanel.TabIndex = 2
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.GroupControl4)
        Me.GroupControl1.Controls.Add(Me.cmdUpdateProImg)
        Me.GroupControl1.Controls.Add(Me.GroupControl3)
        Me.GroupControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl1.Controls.Add(Me.pbProfileImage)
        Me.GroupControl1.Controls.Add(Me.pbLoading)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(481, 562)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Twitter Profile Settings"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.cmdClear)
        Me.GroupControl4.Controls.Add(Me.cmdUpdateProfile)
        Me.GroupControl4.Controls.Add(Me.LabelControl11)
        Me.GroupControl4.Controls.Add(Me.txtWebsite)
        Me.GroupControl4.Controls.Add(Me.LabelControl10)
        Me.GroupControl4.Controls.Add(Me.txtLocation)
        Me.GroupControl4.Controls.Add(Me.LabelControl9)
        Me.GroupControl4.Controls.Add(Me.txtEmailAdd)
        Me.GroupControl4.Controls.Add(Me.LabelControl8)
        Me.GroupControl4.Controls.Add(Me.txtName)
        Me.GroupControl4.Controls.Add(Me.LabelControl7)
        Me.GroupControl4.Location = New System.Drawing.Point(1, 359)
        Me.GroupControl4.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(478, 197)
        Me.GroupControl4.TabIndex = 5
        Me.GroupControl4.Text = "Location And Description"
        '
        'cmdClear
        '
        Me.cmdClear.Location = New System.Drawing.Point(282, 172)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(90, 23)
        Me.cmdClear.TabIndex = 23
        Me.cmdClear.Text = "Clear"
        '
        'cmdUpdateProfile
        '
        Me.cmdUpdateProfile.Location = New System.Drawing.Point(378, 172)
        Me.cmdUpdateProfile.Name = "cmdUpdateProfile"
        Me.cmdUpdateProfile.Size = New System.Drawing.Size(90, 23)
        Me.cmdUpdateProfile.TabIndex = 22
        Me.cmdUpdateProfile.Text = "Update"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(11, 116)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl11.TabIndex = 21
        Me.LabelControl11.Text = "Description:"
        '
        'txtWebsite
        '
        Me.txtWebsite.Location = New System.Drawing.Point(316, 73)
        Me.txtWebsite.Name = "txtWebsite"
        Me.txtWebsite.Size = New System.Drawing.Size(155, 20)
        Me.txtWebsite.TabIndex = 20
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(206, 77)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(104, 13)
        Me.LabelControl10.TabIndex = 19
        Me.LabelControl10.Text = "Website/Blog URL:"
        '
        'txtLocation
        '
        Me.txtLocation.Location = New System.Drawing.Point(68, 74)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.Size = New System.Drawing.Size(120, 20)
        Me.txtLocation.TabIndex = 18
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Please Enter A Valid Location"
        Me.DxValidationProvider1.SetValidationRule(Me.txtLocation, ConditionValidationRule1)
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(11, 77)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl9.TabIndex = 17
        Me.LabelControl9.Text = "Location:"
        '
        'txtEmailAdd
        '
        Me.txtEmailAdd.Location = New System.Drawing.Point(316, 33)
        Me.txtEmailAdd.Name = "txtEmailAdd"
        Me.txtEmailAdd.Size = New System.Drawing.Size(154, 20)
        Me.txtEmailAdd.TabIndex = 16
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(206, 36)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(82, 13)
        Me.LabelControl8.TabIndex = 15
        Me.LabelControl8.Text = "Email Address:"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(68, 33)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(120, 20)
        Me.txtName.TabIndex = 14
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "Please enter A Valid Name"
        Me.DxValidationProvider1.SetValidationRule(Me.txtName, ConditionValidationRule2)
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(11, 36)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "Name:"
        '
        'cmdUpdateProImg
        '
        Me.cmdUpdateProImg.Location = New System.Drawing.Point(355, 112)
        Me.cmdUpdateProImg.Name = "cmdUpdateProImg"
        Me.cmdUpdateProImg.Size = New System.Drawing.Size(116, 23)
        Me.cmdUpdateProImg.TabIndex = 0
        Me.cmdUpdateProImg.Text = "Update Image"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.cmdUpdateDevice)
        Me.GroupControl3.Controls.Add(Me.cboDevice)
        Me.GroupControl3.Controls.Add(Me.LabelControl6)
        Me.GroupControl3.Location = New System.Drawing.Point(1, 285)
        Me.GroupControl3.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(477, 68)
        Me.GroupControl3.TabIndex = 4
        Me.GroupControl3.Text = "Update Devices To Recieve Tweets On"
        '
        'cmdUpdateDevice
        '
        Me.cmdUpdateDevice.Location = New System.Drawing.Point(379, 33)
        Me.cmdUpdateDevice.Name = "cmdUpdateDevice"
        Me.cmdUpdateDevice.Size = New System.Drawing.Size(90, 23)
        Me.cmdUpdateDevice.TabIndex = 11
        Me.cmdUpdateDevice.Text = "Update"
        '
        'cboDevice
        '
        Me.cboDevice.Location = New System.Drawing.Point(265, 36)
        Me.cboDevice.Name = "cboDevice"
        Me.cboDevice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDevice.Properties.Items.AddRange(New Object() {"SMS", "IM", "NONE"})
        Me.cboDevice.Size = New System.Drawing.Size(100, 20)
        Me.cboDevice.TabIndex = 4
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(10, 39)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(245, 13)
        Me.LabelControl6.TabIndex = 3
        Me.LabelControl6.Text = "Please Select A Device To Receive Updates:"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.txtProfileBackColor)
        Me.GroupControl2.Controls.Add(Me.cmdClearColors)
        Me.GroupControl2.Controls.Add(Me.cmdUpdateColors)
        Me.GroupControl2.Controls.Add(Me.txtSideBarBorder)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.txtTextColor)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.txtSideBarFill)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.txtLinkColor)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Location = New System.Drawing.Point(0, 143)
        Me.GroupControl2.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(481, 136)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "Update Profile Colors"
        '
        'txtProfileBackColor
        '
        Me.txtProfileBackColor.Location = New System.Drawing.Point(159, 29)
        Me.txtProfileBackColor.Name = "txtProfileBackColor"
        Me.txtProfileBackColor.Size = New System.Drawing.Size(100, 20)
        Me.txtProfileBackColor.TabIndex = 12
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Contains
        ConditionValidationRule3.ErrorText = "You Must Include # Before Color"
        ConditionValidationRule3.ErrorType = DevExpress.XtraEditors.DXErrorProvider.ErrorType.Critical
        ConditionValidationRule3.Value1 = "#"
        Me.DxValidationProvider1.SetValidationRule(Me.txtProfileBackColor, ConditionValidationRule3)
        '
        'cmdClearColors
        '
        Me.cmdClearColors.Location = New System.Drawing.Point(315, 98)
        Me.cmdClearColors.Name = "cmdClearColors"
        Me.cmdClearColors.Size = New System.Drawing.Size(75, 23)
        Me.cmdClearColors.TabIndex = 11
        Me.cmdClearColors.Text = "Clear"
        '
        'cmdUpdateColors
        '
        Me.cmdUpdateColors.Location = New System.Drawing.Point(396, 98)
        Me.cmdUpdateColors.Name = "cmdUpdateColors"
        Me.cmdUpdateColors.Size = New System.Drawing.Size(75, 23)
        Me.cmdUpdateColors.TabIndex = 10
        Me.cmdUpdateColors.Text = "Update"
        '
        'txtSideBarBorder
        '
        Me.txtSideBarBorder.Location = New System.Drawing.Point(159, 101)
        Me.txtSideBarBorder.Name = "txtSideBarBorder"
        Me.txtSideBarBorder.Size = New System.Drawing.Size(100, 20)
        Me.txtSideBarBorder.TabIndex = 9
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "Please Enter A Valid HTML Color"
        Me.DxValidationProvider1.SetValidationRule(Me.txtSideBarBorder, ConditionValidationRule4)
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(12, 104)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(122, 13)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "Side Bar Border Color:"
        '
        'txtTextColor
        '
        Me.txtTextColor.Location = New System.Drawing.Point(341, 63)
        Me.txtTextColor.Name = "txtTextColor"
        Me.txtTextColor.Size = New System.Drawing.Size(130, 20)
        Me.txtTextColor.TabIndex = 7
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Contains
        ConditionValidationRule5.ErrorText = "Incorrect HTML Color (e.g #FFFFFF)"
        ConditionValidationRule5.Value1 = "#"
        Me.DxValidationProvider1.SetValidationRule(Me.txtTextColor, ConditionValidationRule5)
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(12, 67)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(99, 13)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Side Bar Fill Color:"
        '
        'txtSideBarFill
        '
        Me.txtSideBarFill.Location = New System.Drawing.Point(159, 63)
        Me.txtSideBarFill.Name = "txtSideBarFill"
        Me.txtSideBarFill.Size = New System.Drawing.Size(100, 20)
        Me.txtSideBarFill.TabIndex = 5
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "Please Enter A Valid HTML Color Code (e.g #FFFFFF)"
        Me.DxValidationProvider1.SetValidationRule(Me.txtSideBarFill, ConditionValidationRule6)
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(274, 67)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Text Color:"
        '
        'txtLinkColor
        '
        Me.txtLinkColor.Location = New System.Drawing.Point(341, 29)
        Me.txtLinkColor.Name = "txtLinkColor"
        Me.txtLinkColor.Size = New System.Drawing.Size(128, 20)
        Me.txtLinkColor.TabIndex = 3
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Contains
        ConditionValidationRule7.ErrorText = "Please Enter A Correct HTML Color Tag"
        ConditionValidationRule7.Value1 = "#"
        Me.DxValidationProvider1.SetValidationRule(Me.txtLinkColor, ConditionValidationRule7)
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(274, 32)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Link Color:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 32)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(141, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Profile Background Color:"
        '
        'pbProfileImage
        '
        Me.pbProfileImage.Image = My.Resources.Resources.Twitterxd
        Me.pbProfileImage.Location = New System.Drawing.Point(12, 32)
        Me.pbProfileImage.Name = "pbProfileImage"
        Me.pbProfileImage.Size = New System.Drawing.Size(80, 91)
        Me.pbProfileImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbProfileImage.TabIndex = 1
        Me.pbProfileImage.TabStop = False
        '
        'pbLoading
        '
        Me.pbLoading.Image = My.Resources.Resources.loading20
        Me.pbLoading.Location = New System.Drawing.Point(317, 107)
        Me.pbLoading.Name = "pbLoading"
        Me.pbLoading.Size = New System.Drawing.Size(34, 39)
        Me.pbLoading.TabIndex = 6
        Me.pbLoading.TabStop = False
        Me.pbLoading.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(103, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(366, 91)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'ofdProfileImage
        '
        Me.ofdProfileImage.FileName = "myImage"
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Blue"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(85, 620)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Properties.LookAndFeel.SkinName = "Black"
        Me.txtDescription.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDescription.Size = New System.Drawing.Size(384, 53)
        Me.txtDescription.TabIndex = 22
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.txtDescription, ConditionValidationRule8)
        '
        'DxValidationProvider1
        '
        Me.DxValidationProvider1.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Auto
        '
        'bwSavePImage
        '
        '
        'frmMyProfile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(481, 733)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(489, 734)
        Me.MinimumSize = New System.Drawing.Size(489, 734)
        Me.Name = "frmMyProfile"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Your Twitter Profile"
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientPanel.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.txtWebsite.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmailAdd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.cboDevice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtProfileBackColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSideBarBorder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTextColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSideBarFill.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLinkColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbProfileImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLoading, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents bbSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdUpdateProImg As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ofdProfileImage As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdClearColors As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdUpdateColors As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtSideBarBorder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTextColor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSideBarFill As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLinkColor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pbProfileImage As System.Windows.Forms.PictureBox
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents cmdUpdateDevice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboDevice As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdUpdateProfile As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtWebsite As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLocation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmailAdd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtProfileBackColor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDescription As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents cboInterval As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents bbSaveSettings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents bwSavePImage As System.ComponentModel.BackgroundWorker
    Friend WithEvents pbLoading As PictureBox
End Class
