Partial Class Hotkeys_Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Hotkeys_Main))
        Me.Field_Menu = New System.Windows.Forms.GroupBox()
        Me.Field_Content_Menu = New System.Windows.Forms.ToolStrip()
        Me.Field_Menu_cmdHome = New System.Windows.Forms.ToolStripButton()
        Me.Field_Menu_cmdKeys = New System.Windows.Forms.ToolStripButton()
        Me.Field_Menu_cmdBackups = New System.Windows.Forms.ToolStripButton()
        Me.Field_Menu_cmdSettings = New System.Windows.Forms.ToolStripButton()
        Me.Field_Menu_cmdClose = New System.Windows.Forms.ToolStripButton()
        Me.Field = New System.Windows.Forms.GroupBox()
        Me.Field_Content = New System.Windows.Forms.Panel()
        Me.Field_Keys = New System.Windows.Forms.Panel()
        Me.Field_Keys_pRight = New System.Windows.Forms.GroupBox()
        Me.Field_Keys_cmdEnable = New System.Windows.Forms.CheckBox()
        Me.Field_Keys_imgImage = New System.Windows.Forms.PictureBox()
        Me.Border7 = New System.Windows.Forms.Panel()
        Me.Field_Keys_pLeft = New System.Windows.Forms.GroupBox()
        Me.List_Keys = New System.Windows.Forms.ListBox()
        Me.Field_Keys_Menu = New System.Windows.Forms.ToolStrip()
        Me.Field_Keys_cmdNew = New System.Windows.Forms.ToolStripButton()
        Me.Field_Keys_cmdEdit = New System.Windows.Forms.ToolStripButton()
        Me.Field_Keys_cmdDelete = New System.Windows.Forms.ToolStripButton()
        Me.Field_Home = New System.Windows.Forms.Panel()
        Me.Field_Home_pInfo = New System.Windows.Forms.GroupBox()
        Me.Field_Home_mBackups = New System.Windows.Forms.Label()
        Me.Field_Home_iInfo = New System.Windows.Forms.PictureBox()
        Me.Field_Home_mHotkeys = New System.Windows.Forms.Label()
        Me.Field_Home_mVersion = New System.Windows.Forms.Label()
        Me.Field_Home_pLanguage = New System.Windows.Forms.GroupBox()
        Me.Field_Home_lblLanguage = New System.Windows.Forms.Label()
        Me.Field_Home_iLanguage = New System.Windows.Forms.PictureBox()
        Me.Field_Home_cmdLanguage = New System.Windows.Forms.LinkLabel()
        Me.Field_Home_pImage = New System.Windows.Forms.GroupBox()
        Me.Field_Home_pContact = New System.Windows.Forms.GroupBox()
        Me.Field_Home_iMail = New System.Windows.Forms.PictureBox()
        Me.Field_Home_cmdDonate = New System.Windows.Forms.LinkLabel()
        Me.Field_Home_cmdFeedback = New System.Windows.Forms.LinkLabel()
        Me.Field_Settings = New System.Windows.Forms.Panel()
        Me.Field_Settings_TabControl = New System.Windows.Forms.TabControl()
        Me.Field_Settings_Behaviours = New System.Windows.Forms.TabPage()
        Me.Field_Settings_Behaviours_pRight = New System.Windows.Forms.GroupBox()
        Me.Field_Settings_Browser = New System.Windows.Forms.WebBrowser()
        Me.Field_Settings_Behaviours_iImage = New System.Windows.Forms.PictureBox()
        Me.Field_Settings_Behaviours_pLeft = New System.Windows.Forms.GroupBox()
        Me.Field_Settings_Behaviours_mInfoB = New System.Windows.Forms.Label()
        Me.Field_Settings_Behaviours_bUpdating = New System.Windows.Forms.CheckBox()
        Me.Field_Settings_Behaviours_mInfoA = New System.Windows.Forms.Label()
        Me.Field_Settings_Behaviours_bStartup = New System.Windows.Forms.CheckBox()
        Me.Border11 = New System.Windows.Forms.Panel()
        Me.Field_Settings_Updates = New System.Windows.Forms.TabPage()
        Me.Field_Settings_Updates_pRight = New System.Windows.Forms.GroupBox()
        Me.Field_Settings_Updates_iImage = New System.Windows.Forms.PictureBox()
        Me.Field_Settings_Updates_pLeft = New System.Windows.Forms.GroupBox()
        Me.Field_Settings_cmdMoreSoftware = New System.Windows.Forms.LinkLabel()
        Me.Field_Settings_cmdHomepage = New System.Windows.Forms.LinkLabel()
        Me.Field_Settings_cmdChanges = New System.Windows.Forms.LinkLabel()
        Me.Field_Settings_Updates_cmdUpdate = New System.Windows.Forms.Button()
        Me.Field_Settings_Updates_mTitle = New System.Windows.Forms.Label()
        Me.Field_Settings_Data = New System.Windows.Forms.TabPage()
        Me.Field_Settings_Data_pRight = New System.Windows.Forms.GroupBox()
        Me.Field_Settings_Data_cmdImport = New System.Windows.Forms.Button()
        Me.Field_Settings_Data_lblImport = New System.Windows.Forms.Label()
        Me.List_Import = New System.Windows.Forms.ListBox()
        Me.Field_Settings_Data_pLeft = New System.Windows.Forms.GroupBox()
        Me.Field_Settings_Data_cmdExport = New System.Windows.Forms.Button()
        Me.Field_Settings_Data_lblExport = New System.Windows.Forms.Label()
        Me.Field_Settings_Language = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Field_Settings_Language_imgLanguage = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Field_Settings_Languages_cmdChange = New System.Windows.Forms.Button()
        Me.Field_Settings_Language_lblTitle = New System.Windows.Forms.Label()
        Me.List_Languages = New System.Windows.Forms.ListBox()
        Me.Field_Create = New System.Windows.Forms.Panel()
        Me.Border5 = New System.Windows.Forms.Panel()
        Me.Field_Create_pLeft = New System.Windows.Forms.GroupBox()
        Me.Field_Create_txtOpen = New System.Windows.Forms.TextBox()
        Me.Field_Create_lblOpen = New System.Windows.Forms.Label()
        Me.Field_Create_cmdCancel = New System.Windows.Forms.Button()
        Me.Field_Create_cmdSave = New System.Windows.Forms.Button()
        Me.Field_Create_txtEnable = New System.Windows.Forms.CheckBox()
        Me.Field_Create_lblActive = New System.Windows.Forms.Label()
        Me.Field_Create_txtFilter = New System.Windows.Forms.ComboBox()
        Me.Field_Create_txtKey = New System.Windows.Forms.ComboBox()
        Me.Field_Create_lblKey = New System.Windows.Forms.Label()
        Me.Field_Create_cmdBrowse = New System.Windows.Forms.PictureBox()
        Me.Field_Create_lblName = New System.Windows.Forms.Label()
        Me.Field_Create_txtName = New System.Windows.Forms.TextBox()
        Me.Field_Create_pRight = New System.Windows.Forms.GroupBox()
        Me.Field_Create_iImage = New System.Windows.Forms.PictureBox()
        Me.Field_Backups = New System.Windows.Forms.Panel()
        Me.Field_Backups_pRight = New System.Windows.Forms.GroupBox()
        Me.Field_Backups_iImage = New System.Windows.Forms.PictureBox()
        Me.Border1 = New System.Windows.Forms.Panel()
        Me.Field_Backups_pLeft = New System.Windows.Forms.GroupBox()
        Me.Field_Backups_pClosed = New System.Windows.Forms.Panel()
        Me.List_Backups = New System.Windows.Forms.ListBox()
        Me.Field_Backups_Menu = New System.Windows.Forms.ToolStrip()
        Me.Field_Backups_cmdCreate = New System.Windows.Forms.ToolStripButton()
        Me.Field_Backups_cmdOpen = New System.Windows.Forms.ToolStripButton()
        Me.Field_Backups_cmdDelete = New System.Windows.Forms.ToolStripButton()
        Me.Field_Backups_pOpen = New System.Windows.Forms.Panel()
        Me.List_ViewBackup = New System.Windows.Forms.ListBox()
        Me.Field_Backups_View = New System.Windows.Forms.ToolStrip()
        Me.Field_Backups_pLeft_cmdRestore = New System.Windows.Forms.ToolStripButton()
        Me.Field_Backups_pLeft_cmdCloseBackup = New System.Windows.Forms.ToolStripButton()
        Me.Border6 = New System.Windows.Forms.Panel()
        Me.Field_Content_Title = New System.Windows.Forms.Panel()
        Me.Field_Title_cmdTutorial = New System.Windows.Forms.LinkLabel()
        Me.Field_Title_cmdActivate = New System.Windows.Forms.LinkLabel()
        Me.Field_Content_Title_lblTitle = New System.Windows.Forms.Label()
        Me.Field_Content_Title_picLogo = New System.Windows.Forms.PictureBox()
        Me.Border2 = New System.Windows.Forms.Panel()
        Me.Border3 = New System.Windows.Forms.Panel()
        Me.Graphics_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Field_Taskbar = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Field_Taskbar_Menu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Field_Taskbar_cmdHome = New System.Windows.Forms.ToolStripMenuItem()
        Me.Border8 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Taskbar_cmdActivate = New System.Windows.Forms.ToolStripMenuItem()
        Me.Border9 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Taskbar_cmdKeys = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Taskbar_cmdBackups = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Taskbar_cmdSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.Border10 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Taskbar_cmdExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Dialog_Open = New System.Windows.Forms.OpenFileDialog()
        Me.pArchive = New System.Windows.Forms.Panel()
        Me.List_Used_Name = New System.Windows.Forms.ListBox()
        Me.List_Used_Keys = New System.Windows.Forms.ListBox()
        Me.List_Active_Hotkey_Key = New System.Windows.Forms.ListBox()
        Me.List_Active_Hotkey_Name = New System.Windows.Forms.ListBox()
        Me.img_UK = New System.Windows.Forms.PictureBox()
        Me.img_FR = New System.Windows.Forms.PictureBox()
        Me.Field_Menu.SuspendLayout()
        Me.Field_Content_Menu.SuspendLayout()
        Me.Field.SuspendLayout()
        Me.Field_Content.SuspendLayout()
        Me.Field_Keys.SuspendLayout()
        Me.Field_Keys_pRight.SuspendLayout()
        CType(Me.Field_Keys_imgImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Keys_pLeft.SuspendLayout()
        Me.Field_Keys_Menu.SuspendLayout()
        Me.Field_Home.SuspendLayout()
        Me.Field_Home_pInfo.SuspendLayout()
        CType(Me.Field_Home_iInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Home_pLanguage.SuspendLayout()
        CType(Me.Field_Home_iLanguage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Home_pContact.SuspendLayout()
        CType(Me.Field_Home_iMail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Settings.SuspendLayout()
        Me.Field_Settings_TabControl.SuspendLayout()
        Me.Field_Settings_Behaviours.SuspendLayout()
        Me.Field_Settings_Behaviours_pRight.SuspendLayout()
        CType(Me.Field_Settings_Behaviours_iImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Settings_Behaviours_pLeft.SuspendLayout()
        Me.Field_Settings_Updates.SuspendLayout()
        Me.Field_Settings_Updates_pRight.SuspendLayout()
        CType(Me.Field_Settings_Updates_iImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Settings_Updates_pLeft.SuspendLayout()
        Me.Field_Settings_Data.SuspendLayout()
        Me.Field_Settings_Data_pRight.SuspendLayout()
        Me.Field_Settings_Data_pLeft.SuspendLayout()
        Me.Field_Settings_Language.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Field_Settings_Language_imgLanguage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Field_Create.SuspendLayout()
        Me.Field_Create_pLeft.SuspendLayout()
        CType(Me.Field_Create_cmdBrowse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Create_pRight.SuspendLayout()
        CType(Me.Field_Create_iImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Backups.SuspendLayout()
        Me.Field_Backups_pRight.SuspendLayout()
        CType(Me.Field_Backups_iImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Backups_pLeft.SuspendLayout()
        Me.Field_Backups_pClosed.SuspendLayout()
        Me.Field_Backups_Menu.SuspendLayout()
        Me.Field_Backups_pOpen.SuspendLayout()
        Me.Field_Backups_View.SuspendLayout()
        Me.Field_Content_Title.SuspendLayout()
        CType(Me.Field_Content_Title_picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Taskbar_Menu.SuspendLayout()
        Me.pArchive.SuspendLayout()
        CType(Me.img_UK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_FR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Field_Menu
        '
        Me.Field_Menu.BackColor = System.Drawing.Color.White
        Me.Field_Menu.Controls.Add(Me.Field_Content_Menu)
        Me.Field_Menu.Location = New System.Drawing.Point(6, 2)
        Me.Field_Menu.Name = "Field_Menu"
        Me.Field_Menu.Size = New System.Drawing.Size(46, 228)
        Me.Field_Menu.TabIndex = 0
        Me.Field_Menu.TabStop = False
        '
        'Field_Content_Menu
        '
        Me.Field_Content_Menu.BackColor = System.Drawing.Color.Transparent
        Me.Field_Content_Menu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Field_Content_Menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Field_Menu_cmdHome, Me.Field_Menu_cmdKeys, Me.Field_Menu_cmdBackups, Me.Field_Menu_cmdSettings, Me.Field_Menu_cmdClose})
        Me.Field_Content_Menu.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.Field_Content_Menu.Location = New System.Drawing.Point(3, 18)
        Me.Field_Content_Menu.Name = "Field_Content_Menu"
        Me.Field_Content_Menu.ShowItemToolTips = False
        Me.Field_Content_Menu.Size = New System.Drawing.Size(40, 207)
        Me.Field_Content_Menu.TabIndex = 0
        Me.Field_Content_Menu.Text = "ToolStrip1"
        '
        'Field_Menu_cmdHome
        '
        Me.Field_Menu_cmdHome.AutoSize = False
        Me.Field_Menu_cmdHome.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Field_Menu_cmdHome.Image = My.Resources.Resources.ico_home
        Me.Field_Menu_cmdHome.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Field_Menu_cmdHome.Name = "Field_Menu_cmdHome"
        Me.Field_Menu_cmdHome.Size = New System.Drawing.Size(38, 38)
        Me.Field_Menu_cmdHome.Text = "Home"
        '
        'Field_Menu_cmdKeys
        '
        Me.Field_Menu_cmdKeys.AutoSize = False
        Me.Field_Menu_cmdKeys.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Field_Menu_cmdKeys.Image = My.Resources.Resources.ico_key
        Me.Field_Menu_cmdKeys.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Field_Menu_cmdKeys.Name = "Field_Menu_cmdKeys"
        Me.Field_Menu_cmdKeys.Size = New System.Drawing.Size(38, 38)
        Me.Field_Menu_cmdKeys.Text = "Hotkeys"
        Me.Field_Menu_cmdKeys.ToolTipText = "Hotkeys"
        '
        'Field_Menu_cmdBackups
        '
        Me.Field_Menu_cmdBackups.AutoSize = False
        Me.Field_Menu_cmdBackups.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Field_Menu_cmdBackups.Image = My.Resources.Resources.ico_backup
        Me.Field_Menu_cmdBackups.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Field_Menu_cmdBackups.Name = "Field_Menu_cmdBackups"
        Me.Field_Menu_cmdBackups.Size = New System.Drawing.Size(38, 38)
        Me.Field_Menu_cmdBackups.Text = "Backups"
        '
        'Field_Menu_cmdSettings
        '
        Me.Field_Menu_cmdSettings.AutoSize = False
        Me.Field_Menu_cmdSettings.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Field_Menu_cmdSettings.Image = My.Resources.Resources.ico_settings
        Me.Field_Menu_cmdSettings.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Field_Menu_cmdSettings.Name = "Field_Menu_cmdSettings"
        Me.Field_Menu_cmdSettings.Size = New System.Drawing.Size(38, 38)
        Me.Field_Menu_cmdSettings.Text = "Settings"
        '
        'Field_Menu_cmdClose
        '
        Me.Field_Menu_cmdClose.AutoSize = False
        Me.Field_Menu_cmdClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Field_Menu_cmdClose.Image = My.Resources.Resources.ico_cancel
        Me.Field_Menu_cmdClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Field_Menu_cmdClose.Name = "Field_Menu_cmdClose"
        Me.Field_Menu_cmdClose.Size = New System.Drawing.Size(38, 38)
        Me.Field_Menu_cmdClose.Text = "Close"
        '
        'Field
        '
        Me.Field.BackColor = System.Drawing.Color.White
        Me.Field.Controls.Add(Me.Field_Content)
        Me.Field.Controls.Add(Me.Field_Content_Title)
        Me.Field.Controls.Add(Me.Border2)
        Me.Field.Controls.Add(Me.Border3)
        Me.Field.Location = New System.Drawing.Point(58, 4)
        Me.Field.Name = "Field"
        Me.Field.Size = New System.Drawing.Size(368, 226)
        Me.Field.TabIndex = 1
        Me.Field.TabStop = False
        '
        'Field_Content
        '
        Me.Field_Content.Controls.Add(Me.Field_Backups)
        Me.Field_Content.Controls.Add(Me.Field_Keys)
        Me.Field_Content.Controls.Add(Me.Field_Home)
        Me.Field_Content.Controls.Add(Me.Field_Settings)
        Me.Field_Content.Controls.Add(Me.Field_Create)
        Me.Field_Content.Controls.Add(Me.Border6)
        Me.Field_Content.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Field_Content.Location = New System.Drawing.Point(13, 31)
        Me.Field_Content.MinimumSize = New System.Drawing.Size(342, 184)
        Me.Field_Content.Name = "Field_Content"
        Me.Field_Content.Size = New System.Drawing.Size(342, 192)
        Me.Field_Content.TabIndex = 0
        '
        'Field_Keys
        '
        Me.Field_Keys.Controls.Add(Me.Field_Keys_pRight)
        Me.Field_Keys.Controls.Add(Me.Border7)
        Me.Field_Keys.Controls.Add(Me.Field_Keys_pLeft)
        Me.Field_Keys.Location = New System.Drawing.Point(0, 0)
        Me.Field_Keys.Name = "Field_Keys"
        Me.Field_Keys.Size = New System.Drawing.Size(342, 184)
        Me.Field_Keys.TabIndex = 1
        '
        'Field_Keys_pRight
        '
        Me.Field_Keys_pRight.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Field_Keys_pRight.Controls.Add(Me.Field_Keys_cmdEnable)
        Me.Field_Keys_pRight.Controls.Add(Me.Field_Keys_imgImage)
        Me.Field_Keys_pRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Field_Keys_pRight.Location = New System.Drawing.Point(203, 0)
        Me.Field_Keys_pRight.Name = "Field_Keys_pRight"
        Me.Field_Keys_pRight.Size = New System.Drawing.Size(139, 184)
        Me.Field_Keys_pRight.TabIndex = 9
        Me.Field_Keys_pRight.TabStop = False
        '
        'Field_Keys_cmdEnable
        '
        Me.Field_Keys_cmdEnable.Location = New System.Drawing.Point(23, 14)
        Me.Field_Keys_cmdEnable.Name = "Field_Keys_cmdEnable"
        Me.Field_Keys_cmdEnable.Size = New System.Drawing.Size(105, 22)
        Me.Field_Keys_cmdEnable.TabIndex = 1
        Me.Field_Keys_cmdEnable.Text = "Key Active"
        Me.Field_Keys_cmdEnable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Field_Keys_cmdEnable.UseVisualStyleBackColor = True
        '
        'Field_Keys_imgImage
        '
        Me.Field_Keys_imgImage.BackgroundImage = My.Resources.Resources.img_list
        Me.Field_Keys_imgImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Field_Keys_imgImage.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Field_Keys_imgImage.Location = New System.Drawing.Point(3, 28)
        Me.Field_Keys_imgImage.Name = "Field_Keys_imgImage"
        Me.Field_Keys_imgImage.Size = New System.Drawing.Size(133, 153)
        Me.Field_Keys_imgImage.TabIndex = 0
        Me.Field_Keys_imgImage.TabStop = False
        '
        'Border7
        '
        Me.Border7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Border7.Location = New System.Drawing.Point(193, 0)
        Me.Border7.Name = "Border7"
        Me.Border7.Size = New System.Drawing.Size(10, 184)
        Me.Border7.TabIndex = 8
        '
        'Field_Keys_pLeft
        '
        Me.Field_Keys_pLeft.Controls.Add(Me.List_Keys)
        Me.Field_Keys_pLeft.Controls.Add(Me.Field_Keys_Menu)
        Me.Field_Keys_pLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.Field_Keys_pLeft.Location = New System.Drawing.Point(0, 0)
        Me.Field_Keys_pLeft.Name = "Field_Keys_pLeft"
        Me.Field_Keys_pLeft.Size = New System.Drawing.Size(193, 184)
        Me.Field_Keys_pLeft.TabIndex = 7
        Me.Field_Keys_pLeft.TabStop = False
        '
        'List_Keys
        '
        Me.List_Keys.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.List_Keys.Dock = System.Windows.Forms.DockStyle.Fill
        Me.List_Keys.FormattingEnabled = True
        Me.List_Keys.Location = New System.Drawing.Point(3, 18)
        Me.List_Keys.Name = "List_Keys"
        Me.List_Keys.Size = New System.Drawing.Size(187, 138)
        Me.List_Keys.TabIndex = 2
        '
        'Field_Keys_Menu
        '
        Me.Field_Keys_Menu.BackColor = System.Drawing.Color.Transparent
        Me.Field_Keys_Menu.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Field_Keys_Menu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Field_Keys_Menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Field_Keys_cmdNew, Me.Field_Keys_cmdEdit, Me.Field_Keys_cmdDelete})
        Me.Field_Keys_Menu.Location = New System.Drawing.Point(3, 156)
        Me.Field_Keys_Menu.Name = "Field_Keys_Menu"
        Me.Field_Keys_Menu.Size = New System.Drawing.Size(187, 25)
        Me.Field_Keys_Menu.TabIndex = 1
        Me.Field_Keys_Menu.Text = "ToolStrip1"
        '
        'Field_Keys_cmdNew
        '
        Me.Field_Keys_cmdNew.Image = My.Resources.Resources.ico_new
        Me.Field_Keys_cmdNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Field_Keys_cmdNew.Name = "Field_Keys_cmdNew"
        Me.Field_Keys_cmdNew.Size = New System.Drawing.Size(61, 22)
        Me.Field_Keys_cmdNew.Text = "Create"
        '
        'Field_Keys_cmdEdit
        '
        Me.Field_Keys_cmdEdit.Image = My.Resources.Resources.ico_edit
        Me.Field_Keys_cmdEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Field_Keys_cmdEdit.Name = "Field_Keys_cmdEdit"
        Me.Field_Keys_cmdEdit.Size = New System.Drawing.Size(47, 22)
        Me.Field_Keys_cmdEdit.Text = "Edit"
        '
        'Field_Keys_cmdDelete
        '
        Me.Field_Keys_cmdDelete.Image = My.Resources.Resources.ico_cancel
        Me.Field_Keys_cmdDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Field_Keys_cmdDelete.Name = "Field_Keys_cmdDelete"
        Me.Field_Keys_cmdDelete.Size = New System.Drawing.Size(70, 22)
        Me.Field_Keys_cmdDelete.Text = "Remove"
        '
        'Field_Home
        '
        Me.Field_Home.Controls.Add(Me.Field_Home_pInfo)
        Me.Field_Home.Controls.Add(Me.Field_Home_pLanguage)
        Me.Field_Home.Controls.Add(Me.Field_Home_pImage)
        Me.Field_Home.Controls.Add(Me.Field_Home_pContact)
        Me.Field_Home.Location = New System.Drawing.Point(0, 0)
        Me.Field_Home.Name = "Field_Home"
        Me.Field_Home.Size = New System.Drawing.Size(342, 184)
        Me.Field_Home.TabIndex = 0
        '
        'Field_Home_pInfo
        '
        Me.Field_Home_pInfo.Controls.Add(Me.Field_Home_mBackups)
        Me.Field_Home_pInfo.Controls.Add(Me.Field_Home_iInfo)
        Me.Field_Home_pInfo.Controls.Add(Me.Field_Home_mHotkeys)
        Me.Field_Home_pInfo.Controls.Add(Me.Field_Home_mVersion)
        Me.Field_Home_pInfo.Location = New System.Drawing.Point(2, -2)
        Me.Field_Home_pInfo.Name = "Field_Home_pInfo"
        Me.Field_Home_pInfo.Size = New System.Drawing.Size(165, 73)
        Me.Field_Home_pInfo.TabIndex = 5
        Me.Field_Home_pInfo.TabStop = False
        '
        'Field_Home_mBackups
        '
        Me.Field_Home_mBackups.AutoSize = True
        Me.Field_Home_mBackups.Location = New System.Drawing.Point(42, 50)
        Me.Field_Home_mBackups.Name = "Field_Home_mBackups"
        Me.Field_Home_mBackups.Size = New System.Drawing.Size(92, 13)
        Me.Field_Home_mBackups.TabIndex = 9
        Me.Field_Home_mBackups.Text = "0 Backups Taken"
        '
        'Field_Home_iInfo
        '
        Me.Field_Home_iInfo.Image = My.Resources.Resources.ico_home
        Me.Field_Home_iInfo.Location = New System.Drawing.Point(5, 15)
        Me.Field_Home_iInfo.Name = "Field_Home_iInfo"
        Me.Field_Home_iInfo.Size = New System.Drawing.Size(35, 52)
        Me.Field_Home_iInfo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Field_Home_iInfo.TabIndex = 3
        Me.Field_Home_iInfo.TabStop = False
        '
        'Field_Home_mHotkeys
        '
        Me.Field_Home_mHotkeys.AutoSize = True
        Me.Field_Home_mHotkeys.Location = New System.Drawing.Point(42, 35)
        Me.Field_Home_mHotkeys.Name = "Field_Home_mHotkeys"
        Me.Field_Home_mHotkeys.Size = New System.Drawing.Size(100, 13)
        Me.Field_Home_mHotkeys.TabIndex = 8
        Me.Field_Home_mHotkeys.Text = "0 Hotkeys Created"
        '
        'Field_Home_mVersion
        '
        Me.Field_Home_mVersion.AutoSize = True
        Me.Field_Home_mVersion.Location = New System.Drawing.Point(42, 19)
        Me.Field_Home_mVersion.Name = "Field_Home_mVersion"
        Me.Field_Home_mVersion.Size = New System.Drawing.Size(73, 13)
        Me.Field_Home_mVersion.TabIndex = 7
        Me.Field_Home_mVersion.Text = "Version 1.2.0"
        '
        'Field_Home_pLanguage
        '
        Me.Field_Home_pLanguage.Controls.Add(Me.Field_Home_lblLanguage)
        Me.Field_Home_pLanguage.Controls.Add(Me.Field_Home_iLanguage)
        Me.Field_Home_pLanguage.Controls.Add(Me.Field_Home_cmdLanguage)
        Me.Field_Home_pLanguage.Location = New System.Drawing.Point(2, 73)
        Me.Field_Home_pLanguage.Name = "Field_Home_pLanguage"
        Me.Field_Home_pLanguage.Size = New System.Drawing.Size(165, 54)
        Me.Field_Home_pLanguage.TabIndex = 4
        Me.Field_Home_pLanguage.TabStop = False
        '
        'Field_Home_lblLanguage
        '
        Me.Field_Home_lblLanguage.AutoSize = True
        Me.Field_Home_lblLanguage.Location = New System.Drawing.Point(42, 15)
        Me.Field_Home_lblLanguage.Name = "Field_Home_lblLanguage"
        Me.Field_Home_lblLanguage.Size = New System.Drawing.Size(102, 13)
        Me.Field_Home_lblLanguage.TabIndex = 9
        Me.Field_Home_lblLanguage.Text = "Language: English"
        '
        'Field_Home_iLanguage
        '
        Me.Field_Home_iLanguage.Image = My.Resources.Resources.ico_language
        Me.Field_Home_iLanguage.Location = New System.Drawing.Point(5, 15)
        Me.Field_Home_iLanguage.Name = "Field_Home_iLanguage"
        Me.Field_Home_iLanguage.Size = New System.Drawing.Size(35, 33)
        Me.Field_Home_iLanguage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Field_Home_iLanguage.TabIndex = 3
        Me.Field_Home_iLanguage.TabStop = False
        '
        'Field_Home_cmdLanguage
        '
        Me.Field_Home_cmdLanguage.AutoSize = True
        Me.Field_Home_cmdLanguage.ForeColor = System.Drawing.Color.Black
        Me.Field_Home_cmdLanguage.LinkColor = System.Drawing.Color.Black
        Me.Field_Home_cmdLanguage.Location = New System.Drawing.Point(42, 32)
        Me.Field_Home_cmdLanguage.Name = "Field_Home_cmdLanguage"
        Me.Field_Home_cmdLanguage.Size = New System.Drawing.Size(101, 13)
        Me.Field_Home_cmdLanguage.TabIndex = 1
        Me.Field_Home_cmdLanguage.TabStop = True
        Me.Field_Home_cmdLanguage.Text = "Change Language"
        '
        'Field_Home_pImage
        '
        Me.Field_Home_pImage.BackgroundImage = My.Resources.Resources.img_key
        Me.Field_Home_pImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Field_Home_pImage.Location = New System.Drawing.Point(173, -1)
        Me.Field_Home_pImage.Name = "Field_Home_pImage"
        Me.Field_Home_pImage.Size = New System.Drawing.Size(164, 183)
        Me.Field_Home_pImage.TabIndex = 0
        Me.Field_Home_pImage.TabStop = False
        '
        'Field_Home_pContact
        '
        Me.Field_Home_pContact.Controls.Add(Me.Field_Home_iMail)
        Me.Field_Home_pContact.Controls.Add(Me.Field_Home_cmdDonate)
        Me.Field_Home_pContact.Controls.Add(Me.Field_Home_cmdFeedback)
        Me.Field_Home_pContact.Location = New System.Drawing.Point(2, 128)
        Me.Field_Home_pContact.Name = "Field_Home_pContact"
        Me.Field_Home_pContact.Size = New System.Drawing.Size(165, 54)
        Me.Field_Home_pContact.TabIndex = 3
        Me.Field_Home_pContact.TabStop = False
        '
        'Field_Home_iMail
        '
        Me.Field_Home_iMail.Image = My.Resources.Resources.ico_mail
        Me.Field_Home_iMail.Location = New System.Drawing.Point(5, 15)
        Me.Field_Home_iMail.Name = "Field_Home_iMail"
        Me.Field_Home_iMail.Size = New System.Drawing.Size(35, 33)
        Me.Field_Home_iMail.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Field_Home_iMail.TabIndex = 3
        Me.Field_Home_iMail.TabStop = False
        '
        'Field_Home_cmdDonate
        '
        Me.Field_Home_cmdDonate.AutoSize = True
        Me.Field_Home_cmdDonate.ForeColor = System.Drawing.Color.Black
        Me.Field_Home_cmdDonate.LinkColor = System.Drawing.Color.Black
        Me.Field_Home_cmdDonate.Location = New System.Drawing.Point(42, 15)
        Me.Field_Home_cmdDonate.Name = "Field_Home_cmdDonate"
        Me.Field_Home_cmdDonate.Size = New System.Drawing.Size(97, 13)
        Me.Field_Home_cmdDonate.TabIndex = 2
        Me.Field_Home_cmdDonate.TabStop = True
        Me.Field_Home_cmdDonate.Text = "Make A Donation"
        '
        'Field_Home_cmdFeedback
        '
        Me.Field_Home_cmdFeedback.AutoSize = True
        Me.Field_Home_cmdFeedback.ForeColor = System.Drawing.Color.Black
        Me.Field_Home_cmdFeedback.LinkColor = System.Drawing.Color.Black
        Me.Field_Home_cmdFeedback.Location = New System.Drawing.Point(42, 32)
        Me.Field_Home_cmdFeedback.Name = "Field_Home_cmdFeedback"
        Me.Field_Home_cmdFeedback.Size = New System.Drawing.Size(95, 13)
        Me.Field_Home_cmdFeedback.TabIndex = 1
        Me.Field_Home_cmdFeedback.TabStop = True
        Me.Field_Home_cmdFeedback.Text = "Submit Feedback"
        '
        'Field_Settings
        '
        Me.Field_Settings.Controls.Add(Me.Field_Settings_TabControl)
        Me.Field_Settings.Location = New System.Drawing.Point(0, 0)
        Me.Field_Settings.Name = "Field_Settings"
        Me.Field_Settings.Size = New System.Drawing.Size(342, 184)
        Me.Field_Settings.TabIndex = 4
        '
        'Field_Settings_TabControl
        '
        Me.Field_Settings_TabControl.Controls.Add(Me.Field_Settings_Behaviours)
        Me.Field_Settings_TabControl.Controls.Add(Me.Field_Settings_Updates)
        Me.Field_Settings_TabControl.Controls.Add(Me.Field_Settings_Data)
        Me.Field_Settings_TabControl.Controls.Add(Me.Field_Settings_Language)
        Me.Field_Settings_TabControl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Field_Settings_TabControl.Location = New System.Drawing.Point(0, 3)
        Me.Field_Settings_TabControl.MaximumSize = New System.Drawing.Size(342, 181)
        Me.Field_Settings_TabControl.MinimumSize = New System.Drawing.Size(342, 181)
        Me.Field_Settings_TabControl.Multiline = True
        Me.Field_Settings_TabControl.Name = "Field_Settings_TabControl"
        Me.Field_Settings_TabControl.SelectedIndex = 0
        Me.Field_Settings_TabControl.Size = New System.Drawing.Size(342, 181)
        Me.Field_Settings_TabControl.TabIndex = 1
        '
        'Field_Settings_Behaviours
        '
        Me.Field_Settings_Behaviours.Controls.Add(Me.Field_Settings_Behaviours_pRight)
        Me.Field_Settings_Behaviours.Controls.Add(Me.Field_Settings_Behaviours_pLeft)
        Me.Field_Settings_Behaviours.Location = New System.Drawing.Point(4, 22)
        Me.Field_Settings_Behaviours.Name = "Field_Settings_Behaviours"
        Me.Field_Settings_Behaviours.Padding = New System.Windows.Forms.Padding(3)
        Me.Field_Settings_Behaviours.Size = New System.Drawing.Size(334, 155)
        Me.Field_Settings_Behaviours.TabIndex = 0
        Me.Field_Settings_Behaviours.Text = "Behaviours"
        Me.Field_Settings_Behaviours.UseVisualStyleBackColor = True
        '
        'Field_Settings_Behaviours_pRight
        '
        Me.Field_Settings_Behaviours_pRight.Controls.Add(Me.Field_Settings_Browser)
        Me.Field_Settings_Behaviours_pRight.Controls.Add(Me.Field_Settings_Behaviours_iImage)
        Me.Field_Settings_Behaviours_pRight.Location = New System.Drawing.Point(172, 5)
        Me.Field_Settings_Behaviours_pRight.Name = "Field_Settings_Behaviours_pRight"
        Me.Field_Settings_Behaviours_pRight.Size = New System.Drawing.Size(153, 146)
        Me.Field_Settings_Behaviours_pRight.TabIndex = 1
        Me.Field_Settings_Behaviours_pRight.TabStop = False
        '
        'Field_Settings_Browser
        '
        Me.Field_Settings_Browser.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Field_Settings_Browser.Location = New System.Drawing.Point(3, 123)
        Me.Field_Settings_Browser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Field_Settings_Browser.Name = "Field_Settings_Browser"
        Me.Field_Settings_Browser.Size = New System.Drawing.Size(147, 20)
        Me.Field_Settings_Browser.TabIndex = 1
        Me.Field_Settings_Browser.Visible = False
        '
        'Field_Settings_Behaviours_iImage
        '
        Me.Field_Settings_Behaviours_iImage.BackgroundImage = My.Resources.Resources.img_floppy
        Me.Field_Settings_Behaviours_iImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Field_Settings_Behaviours_iImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Field_Settings_Behaviours_iImage.Location = New System.Drawing.Point(3, 18)
        Me.Field_Settings_Behaviours_iImage.Name = "Field_Settings_Behaviours_iImage"
        Me.Field_Settings_Behaviours_iImage.Size = New System.Drawing.Size(147, 125)
        Me.Field_Settings_Behaviours_iImage.TabIndex = 0
        Me.Field_Settings_Behaviours_iImage.TabStop = False
        '
        'Field_Settings_Behaviours_pLeft
        '
        Me.Field_Settings_Behaviours_pLeft.Controls.Add(Me.Field_Settings_Behaviours_mInfoB)
        Me.Field_Settings_Behaviours_pLeft.Controls.Add(Me.Field_Settings_Behaviours_bUpdating)
        Me.Field_Settings_Behaviours_pLeft.Controls.Add(Me.Field_Settings_Behaviours_mInfoA)
        Me.Field_Settings_Behaviours_pLeft.Controls.Add(Me.Field_Settings_Behaviours_bStartup)
        Me.Field_Settings_Behaviours_pLeft.Controls.Add(Me.Border11)
        Me.Field_Settings_Behaviours_pLeft.Location = New System.Drawing.Point(10, 5)
        Me.Field_Settings_Behaviours_pLeft.Name = "Field_Settings_Behaviours_pLeft"
        Me.Field_Settings_Behaviours_pLeft.Size = New System.Drawing.Size(153, 146)
        Me.Field_Settings_Behaviours_pLeft.TabIndex = 0
        Me.Field_Settings_Behaviours_pLeft.TabStop = False
        '
        'Field_Settings_Behaviours_mInfoB
        '
        Me.Field_Settings_Behaviours_mInfoB.Dock = System.Windows.Forms.DockStyle.Top
        Me.Field_Settings_Behaviours_mInfoB.Location = New System.Drawing.Point(8, 100)
        Me.Field_Settings_Behaviours_mInfoB.Name = "Field_Settings_Behaviours_mInfoB"
        Me.Field_Settings_Behaviours_mInfoB.Size = New System.Drawing.Size(142, 39)
        Me.Field_Settings_Behaviours_mInfoB.TabIndex = 3
        Me.Field_Settings_Behaviours_mInfoB.Text = "Check for updates when program launches"
        '
        'Field_Settings_Behaviours_bUpdating
        '
        Me.Field_Settings_Behaviours_bUpdating.AutoSize = True
        Me.Field_Settings_Behaviours_bUpdating.Dock = System.Windows.Forms.DockStyle.Top
        Me.Field_Settings_Behaviours_bUpdating.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Field_Settings_Behaviours_bUpdating.Location = New System.Drawing.Point(8, 83)
        Me.Field_Settings_Behaviours_bUpdating.Name = "Field_Settings_Behaviours_bUpdating"
        Me.Field_Settings_Behaviours_bUpdating.Size = New System.Drawing.Size(142, 17)
        Me.Field_Settings_Behaviours_bUpdating.TabIndex = 2
        Me.Field_Settings_Behaviours_bUpdating.Text = "Automatic Updating"
        Me.Field_Settings_Behaviours_bUpdating.UseVisualStyleBackColor = True
        '
        'Field_Settings_Behaviours_mInfoA
        '
        Me.Field_Settings_Behaviours_mInfoA.Dock = System.Windows.Forms.DockStyle.Top
        Me.Field_Settings_Behaviours_mInfoA.Location = New System.Drawing.Point(8, 33)
        Me.Field_Settings_Behaviours_mInfoA.Name = "Field_Settings_Behaviours_mInfoA"
        Me.Field_Settings_Behaviours_mInfoA.Size = New System.Drawing.Size(142, 50)
        Me.Field_Settings_Behaviours_mInfoA.TabIndex = 1
        Me.Field_Settings_Behaviours_mInfoA.Text = "Open TordaRa when computer turns on"
        '
        'Field_Settings_Behaviours_bStartup
        '
        Me.Field_Settings_Behaviours_bStartup.AutoSize = True
        Me.Field_Settings_Behaviours_bStartup.Dock = System.Windows.Forms.DockStyle.Top
        Me.Field_Settings_Behaviours_bStartup.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Field_Settings_Behaviours_bStartup.Location = New System.Drawing.Point(8, 16)
        Me.Field_Settings_Behaviours_bStartup.Name = "Field_Settings_Behaviours_bStartup"
        Me.Field_Settings_Behaviours_bStartup.Size = New System.Drawing.Size(142, 17)
        Me.Field_Settings_Behaviours_bStartup.TabIndex = 0
        Me.Field_Settings_Behaviours_bStartup.Text = "Automatic Startup"
        Me.Field_Settings_Behaviours_bStartup.UseVisualStyleBackColor = True
        '
        'Border11
        '
        Me.Border11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Border11.Location = New System.Drawing.Point(3, 16)
        Me.Border11.Name = "Border11"
        Me.Border11.Size = New System.Drawing.Size(5, 127)
        Me.Border11.TabIndex = 4
        '
        'Field_Settings_Updates
        '
        Me.Field_Settings_Updates.Controls.Add(Me.Field_Settings_Updates_pRight)
        Me.Field_Settings_Updates.Controls.Add(Me.Field_Settings_Updates_pLeft)
        Me.Field_Settings_Updates.Location = New System.Drawing.Point(4, 22)
        Me.Field_Settings_Updates.Name = "Field_Settings_Updates"
        Me.Field_Settings_Updates.Padding = New System.Windows.Forms.Padding(3)
        Me.Field_Settings_Updates.Size = New System.Drawing.Size(334, 155)
        Me.Field_Settings_Updates.TabIndex = 1
        Me.Field_Settings_Updates.Text = "Updates"
        Me.Field_Settings_Updates.UseVisualStyleBackColor = True
        '
        'Field_Settings_Updates_pRight
        '
        Me.Field_Settings_Updates_pRight.Controls.Add(Me.Field_Settings_Updates_iImage)
        Me.Field_Settings_Updates_pRight.Location = New System.Drawing.Point(172, 5)
        Me.Field_Settings_Updates_pRight.Name = "Field_Settings_Updates_pRight"
        Me.Field_Settings_Updates_pRight.Size = New System.Drawing.Size(153, 146)
        Me.Field_Settings_Updates_pRight.TabIndex = 3
        Me.Field_Settings_Updates_pRight.TabStop = False
        '
        'Field_Settings_Updates_iImage
        '
        Me.Field_Settings_Updates_iImage.BackgroundImage = My.Resources.Resources.img_update
        Me.Field_Settings_Updates_iImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Field_Settings_Updates_iImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Field_Settings_Updates_iImage.Location = New System.Drawing.Point(3, 18)
        Me.Field_Settings_Updates_iImage.Name = "Field_Settings_Updates_iImage"
        Me.Field_Settings_Updates_iImage.Size = New System.Drawing.Size(147, 125)
        Me.Field_Settings_Updates_iImage.TabIndex = 1
        Me.Field_Settings_Updates_iImage.TabStop = False
        '
        'Field_Settings_Updates_pLeft
        '
        Me.Field_Settings_Updates_pLeft.Controls.Add(Me.Field_Settings_cmdMoreSoftware)
        Me.Field_Settings_Updates_pLeft.Controls.Add(Me.Field_Settings_cmdHomepage)
        Me.Field_Settings_Updates_pLeft.Controls.Add(Me.Field_Settings_cmdChanges)
        Me.Field_Settings_Updates_pLeft.Controls.Add(Me.Field_Settings_Updates_cmdUpdate)
        Me.Field_Settings_Updates_pLeft.Controls.Add(Me.Field_Settings_Updates_mTitle)
        Me.Field_Settings_Updates_pLeft.Location = New System.Drawing.Point(10, 5)
        Me.Field_Settings_Updates_pLeft.Name = "Field_Settings_Updates_pLeft"
        Me.Field_Settings_Updates_pLeft.Size = New System.Drawing.Size(153, 146)
        Me.Field_Settings_Updates_pLeft.TabIndex = 2
        Me.Field_Settings_Updates_pLeft.TabStop = False
        '
        'Field_Settings_cmdMoreSoftware
        '
        Me.Field_Settings_cmdMoreSoftware.AutoSize = True
        Me.Field_Settings_cmdMoreSoftware.Location = New System.Drawing.Point(7, 72)
        Me.Field_Settings_cmdMoreSoftware.Name = "Field_Settings_cmdMoreSoftware"
        Me.Field_Settings_cmdMoreSoftware.Size = New System.Drawing.Size(83, 13)
        Me.Field_Settings_cmdMoreSoftware.TabIndex = 7
        Me.Field_Settings_cmdMoreSoftware.TabStop = True
        Me.Field_Settings_cmdMoreSoftware.Text = "More Software"
        '
        'Field_Settings_cmdHomepage
        '
        Me.Field_Settings_cmdHomepage.AutoSize = True
        Me.Field_Settings_cmdHomepage.Location = New System.Drawing.Point(7, 33)
        Me.Field_Settings_cmdHomepage.Name = "Field_Settings_cmdHomepage"
        Me.Field_Settings_cmdHomepage.Size = New System.Drawing.Size(107, 13)
        Me.Field_Settings_cmdHomepage.TabIndex = 6
        Me.Field_Settings_cmdHomepage.TabStop = True
        Me.Field_Settings_cmdHomepage.Text = "Hotkeys Homepage"
        '
        'Field_Settings_cmdChanges
        '
        Me.Field_Settings_cmdChanges.AutoSize = True
        Me.Field_Settings_cmdChanges.Location = New System.Drawing.Point(7, 52)
        Me.Field_Settings_cmdChanges.Name = "Field_Settings_cmdChanges"
        Me.Field_Settings_cmdChanges.Size = New System.Drawing.Size(97, 13)
        Me.Field_Settings_cmdChanges.TabIndex = 5
        Me.Field_Settings_cmdChanges.TabStop = True
        Me.Field_Settings_cmdChanges.Text = "View Change Log"
        '
        'Field_Settings_Updates_cmdUpdate
        '
        Me.Field_Settings_Updates_cmdUpdate.Image = My.Resources.Resources.ico_tick
        Me.Field_Settings_Updates_cmdUpdate.Location = New System.Drawing.Point(10, 111)
        Me.Field_Settings_Updates_cmdUpdate.Name = "Field_Settings_Updates_cmdUpdate"
        Me.Field_Settings_Updates_cmdUpdate.Size = New System.Drawing.Size(133, 25)
        Me.Field_Settings_Updates_cmdUpdate.TabIndex = 3
        Me.Field_Settings_Updates_cmdUpdate.Text = "Check Now"
        Me.Field_Settings_Updates_cmdUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Field_Settings_Updates_cmdUpdate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Field_Settings_Updates_cmdUpdate.UseVisualStyleBackColor = True
        '
        'Field_Settings_Updates_mTitle
        '
        Me.Field_Settings_Updates_mTitle.AutoSize = True
        Me.Field_Settings_Updates_mTitle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Field_Settings_Updates_mTitle.Location = New System.Drawing.Point(7, 15)
        Me.Field_Settings_Updates_mTitle.Name = "Field_Settings_Updates_mTitle"
        Me.Field_Settings_Updates_mTitle.Size = New System.Drawing.Size(113, 13)
        Me.Field_Settings_Updates_mTitle.TabIndex = 0
        Me.Field_Settings_Updates_mTitle.Text = "Check for an Update"
        '
        'Field_Settings_Data
        '
        Me.Field_Settings_Data.Controls.Add(Me.Field_Settings_Data_pRight)
        Me.Field_Settings_Data.Controls.Add(Me.Field_Settings_Data_pLeft)
        Me.Field_Settings_Data.Location = New System.Drawing.Point(4, 22)
        Me.Field_Settings_Data.Name = "Field_Settings_Data"
        Me.Field_Settings_Data.Size = New System.Drawing.Size(334, 155)
        Me.Field_Settings_Data.TabIndex = 2
        Me.Field_Settings_Data.Text = "Program Data"
        Me.Field_Settings_Data.UseVisualStyleBackColor = True
        '
        'Field_Settings_Data_pRight
        '
        Me.Field_Settings_Data_pRight.BackgroundImage = My.Resources.Resources.img_export
        Me.Field_Settings_Data_pRight.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Field_Settings_Data_pRight.Controls.Add(Me.Field_Settings_Data_cmdImport)
        Me.Field_Settings_Data_pRight.Controls.Add(Me.Field_Settings_Data_lblImport)
        Me.Field_Settings_Data_pRight.Controls.Add(Me.List_Import)
        Me.Field_Settings_Data_pRight.Location = New System.Drawing.Point(172, 5)
        Me.Field_Settings_Data_pRight.Name = "Field_Settings_Data_pRight"
        Me.Field_Settings_Data_pRight.Size = New System.Drawing.Size(153, 146)
        Me.Field_Settings_Data_pRight.TabIndex = 5
        Me.Field_Settings_Data_pRight.TabStop = False
        '
        'Field_Settings_Data_cmdImport
        '
        Me.Field_Settings_Data_cmdImport.Image = My.Resources.Resources.ico_tick
        Me.Field_Settings_Data_cmdImport.Location = New System.Drawing.Point(37, 112)
        Me.Field_Settings_Data_cmdImport.Name = "Field_Settings_Data_cmdImport"
        Me.Field_Settings_Data_cmdImport.Size = New System.Drawing.Size(75, 25)
        Me.Field_Settings_Data_cmdImport.TabIndex = 2
        Me.Field_Settings_Data_cmdImport.Text = "Import"
        Me.Field_Settings_Data_cmdImport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Field_Settings_Data_cmdImport.UseVisualStyleBackColor = True
        '
        'Field_Settings_Data_lblImport
        '
        Me.Field_Settings_Data_lblImport.Dock = System.Windows.Forms.DockStyle.Top
        Me.Field_Settings_Data_lblImport.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Field_Settings_Data_lblImport.Location = New System.Drawing.Point(20, 18)
        Me.Field_Settings_Data_lblImport.Name = "Field_Settings_Data_lblImport"
        Me.Field_Settings_Data_lblImport.Size = New System.Drawing.Size(130, 13)
        Me.Field_Settings_Data_lblImport.TabIndex = 1
        Me.Field_Settings_Data_lblImport.Text = "Import your Hotkeys"
        Me.Field_Settings_Data_lblImport.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'List_Import
        '
        Me.List_Import.Dock = System.Windows.Forms.DockStyle.Left
        Me.List_Import.FormattingEnabled = True
        Me.List_Import.Location = New System.Drawing.Point(3, 18)
        Me.List_Import.Name = "List_Import"
        Me.List_Import.Size = New System.Drawing.Size(17, 125)
        Me.List_Import.TabIndex = 3
        Me.List_Import.Visible = False
        '
        'Field_Settings_Data_pLeft
        '
        Me.Field_Settings_Data_pLeft.BackgroundImage = My.Resources.Resources.img_import
        Me.Field_Settings_Data_pLeft.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Field_Settings_Data_pLeft.Controls.Add(Me.Field_Settings_Data_cmdExport)
        Me.Field_Settings_Data_pLeft.Controls.Add(Me.Field_Settings_Data_lblExport)
        Me.Field_Settings_Data_pLeft.Location = New System.Drawing.Point(10, 5)
        Me.Field_Settings_Data_pLeft.Name = "Field_Settings_Data_pLeft"
        Me.Field_Settings_Data_pLeft.Size = New System.Drawing.Size(153, 146)
        Me.Field_Settings_Data_pLeft.TabIndex = 4
        Me.Field_Settings_Data_pLeft.TabStop = False
        '
        'Field_Settings_Data_cmdExport
        '
        Me.Field_Settings_Data_cmdExport.Image = My.Resources.Resources.ico_tick
        Me.Field_Settings_Data_cmdExport.Location = New System.Drawing.Point(37, 112)
        Me.Field_Settings_Data_cmdExport.Name = "Field_Settings_Data_cmdExport"
        Me.Field_Settings_Data_cmdExport.Size = New System.Drawing.Size(75, 25)
        Me.Field_Settings_Data_cmdExport.TabIndex = 1
        Me.Field_Settings_Data_cmdExport.Text = "Export"
        Me.Field_Settings_Data_cmdExport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Field_Settings_Data_cmdExport.UseVisualStyleBackColor = True
        '
        'Field_Settings_Data_lblExport
        '
        Me.Field_Settings_Data_lblExport.Dock = System.Windows.Forms.DockStyle.Top
        Me.Field_Settings_Data_lblExport.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Field_Settings_Data_lblExport.Location = New System.Drawing.Point(3, 18)
        Me.Field_Settings_Data_lblExport.Name = "Field_Settings_Data_lblExport"
        Me.Field_Settings_Data_lblExport.Size = New System.Drawing.Size(147, 13)
        Me.Field_Settings_Data_lblExport.TabIndex = 0
        Me.Field_Settings_Data_lblExport.Text = "Export your Hotkeys"
        Me.Field_Settings_Data_lblExport.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Field_Settings_Language
        '
        Me.Field_Settings_Language.Controls.Add(Me.GroupBox1)
        Me.Field_Settings_Language.Controls.Add(Me.GroupBox2)
        Me.Field_Settings_Language.Location = New System.Drawing.Point(4, 22)
        Me.Field_Settings_Language.Name = "Field_Settings_Language"
        Me.Field_Settings_Language.Size = New System.Drawing.Size(334, 155)
        Me.Field_Settings_Language.TabIndex = 3
        Me.Field_Settings_Language.Text = "Language"
        Me.Field_Settings_Language.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox1.Controls.Add(Me.Field_Settings_Language_imgLanguage)
        Me.GroupBox1.Location = New System.Drawing.Point(172, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(153, 146)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        '
        'Field_Settings_Language_imgLanguage
        '
        Me.Field_Settings_Language_imgLanguage.BackgroundImage = My.Resources.Resources.img_uk
        Me.Field_Settings_Language_imgLanguage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Field_Settings_Language_imgLanguage.Location = New System.Drawing.Point(6, 13)
        Me.Field_Settings_Language_imgLanguage.Name = "Field_Settings_Language_imgLanguage"
        Me.Field_Settings_Language_imgLanguage.Size = New System.Drawing.Size(141, 127)
        Me.Field_Settings_Language_imgLanguage.TabIndex = 0
        Me.Field_Settings_Language_imgLanguage.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.GroupBox2.Controls.Add(Me.Field_Settings_Languages_cmdChange)
        Me.GroupBox2.Controls.Add(Me.Field_Settings_Language_lblTitle)
        Me.GroupBox2.Controls.Add(Me.List_Languages)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(153, 146)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        '
        'Field_Settings_Languages_cmdChange
        '
        Me.Field_Settings_Languages_cmdChange.Enabled = False
        Me.Field_Settings_Languages_cmdChange.Image = My.Resources.Resources.ico_tick
        Me.Field_Settings_Languages_cmdChange.Location = New System.Drawing.Point(8, 113)
        Me.Field_Settings_Languages_cmdChange.Name = "Field_Settings_Languages_cmdChange"
        Me.Field_Settings_Languages_cmdChange.Size = New System.Drawing.Size(138, 25)
        Me.Field_Settings_Languages_cmdChange.TabIndex = 6
        Me.Field_Settings_Languages_cmdChange.Text = "Change Language"
        Me.Field_Settings_Languages_cmdChange.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Field_Settings_Languages_cmdChange.UseVisualStyleBackColor = True
        '
        'Field_Settings_Language_lblTitle
        '
        Me.Field_Settings_Language_lblTitle.AutoSize = True
        Me.Field_Settings_Language_lblTitle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Field_Settings_Language_lblTitle.Location = New System.Drawing.Point(6, 16)
        Me.Field_Settings_Language_lblTitle.Name = "Field_Settings_Language_lblTitle"
        Me.Field_Settings_Language_lblTitle.Size = New System.Drawing.Size(101, 13)
        Me.Field_Settings_Language_lblTitle.TabIndex = 5
        Me.Field_Settings_Language_lblTitle.Text = "Select a Language"
        '
        'List_Languages
        '
        Me.List_Languages.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.List_Languages.FormattingEnabled = True
        Me.List_Languages.Items.AddRange(New Object() {"English", "French"})
        Me.List_Languages.Location = New System.Drawing.Point(6, 34)
        Me.List_Languages.Name = "List_Languages"
        Me.List_Languages.Size = New System.Drawing.Size(141, 78)
        Me.List_Languages.TabIndex = 4
        '
        'Field_Create
        '
        Me.Field_Create.Controls.Add(Me.Border5)
        Me.Field_Create.Controls.Add(Me.Field_Create_pLeft)
        Me.Field_Create.Controls.Add(Me.Field_Create_pRight)
        Me.Field_Create.Location = New System.Drawing.Point(0, 0)
        Me.Field_Create.Name = "Field_Create"
        Me.Field_Create.Size = New System.Drawing.Size(342, 184)
        Me.Field_Create.TabIndex = 5
        '
        'Border5
        '
        Me.Border5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Border5.Location = New System.Drawing.Point(217, 0)
        Me.Border5.Name = "Border5"
        Me.Border5.Size = New System.Drawing.Size(10, 184)
        Me.Border5.TabIndex = 9
        '
        'Field_Create_pLeft
        '
        Me.Field_Create_pLeft.Controls.Add(Me.Field_Create_txtOpen)
        Me.Field_Create_pLeft.Controls.Add(Me.Field_Create_lblOpen)
        Me.Field_Create_pLeft.Controls.Add(Me.Field_Create_cmdCancel)
        Me.Field_Create_pLeft.Controls.Add(Me.Field_Create_cmdSave)
        Me.Field_Create_pLeft.Controls.Add(Me.Field_Create_txtEnable)
        Me.Field_Create_pLeft.Controls.Add(Me.Field_Create_lblActive)
        Me.Field_Create_pLeft.Controls.Add(Me.Field_Create_txtFilter)
        Me.Field_Create_pLeft.Controls.Add(Me.Field_Create_txtKey)
        Me.Field_Create_pLeft.Controls.Add(Me.Field_Create_lblKey)
        Me.Field_Create_pLeft.Controls.Add(Me.Field_Create_cmdBrowse)
        Me.Field_Create_pLeft.Controls.Add(Me.Field_Create_lblName)
        Me.Field_Create_pLeft.Controls.Add(Me.Field_Create_txtName)
        Me.Field_Create_pLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.Field_Create_pLeft.Location = New System.Drawing.Point(0, 0)
        Me.Field_Create_pLeft.Name = "Field_Create_pLeft"
        Me.Field_Create_pLeft.Size = New System.Drawing.Size(215, 184)
        Me.Field_Create_pLeft.TabIndex = 8
        Me.Field_Create_pLeft.TabStop = False
        '
        'Field_Create_txtOpen
        '
        Me.Field_Create_txtOpen.Location = New System.Drawing.Point(87, 49)
        Me.Field_Create_txtOpen.Name = "Field_Create_txtOpen"
        Me.Field_Create_txtOpen.Size = New System.Drawing.Size(120, 22)
        Me.Field_Create_txtOpen.TabIndex = 3
        '
        'Field_Create_lblOpen
        '
        Me.Field_Create_lblOpen.AutoSize = True
        Me.Field_Create_lblOpen.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Field_Create_lblOpen.Location = New System.Drawing.Point(5, 52)
        Me.Field_Create_lblOpen.Name = "Field_Create_lblOpen"
        Me.Field_Create_lblOpen.Size = New System.Drawing.Size(53, 13)
        Me.Field_Create_lblOpen.TabIndex = 2
        Me.Field_Create_lblOpen.Text = "To Open:"
        '
        'Field_Create_cmdCancel
        '
        Me.Field_Create_cmdCancel.Image = My.Resources.Resources.ico_cancel
        Me.Field_Create_cmdCancel.Location = New System.Drawing.Point(14, 148)
        Me.Field_Create_cmdCancel.Name = "Field_Create_cmdCancel"
        Me.Field_Create_cmdCancel.Size = New System.Drawing.Size(81, 25)
        Me.Field_Create_cmdCancel.TabIndex = 12
        Me.Field_Create_cmdCancel.Text = "Cancel"
        Me.Field_Create_cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Field_Create_cmdCancel.UseVisualStyleBackColor = True
        '
        'Field_Create_cmdSave
        '
        Me.Field_Create_cmdSave.Image = My.Resources.Resources.ico_save
        Me.Field_Create_cmdSave.Location = New System.Drawing.Point(102, 148)
        Me.Field_Create_cmdSave.Name = "Field_Create_cmdSave"
        Me.Field_Create_cmdSave.Size = New System.Drawing.Size(100, 25)
        Me.Field_Create_cmdSave.TabIndex = 11
        Me.Field_Create_cmdSave.Text = "Save Hotkey"
        Me.Field_Create_cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Field_Create_cmdSave.UseVisualStyleBackColor = True
        '
        'Field_Create_txtEnable
        '
        Me.Field_Create_txtEnable.Location = New System.Drawing.Point(87, 117)
        Me.Field_Create_txtEnable.Name = "Field_Create_txtEnable"
        Me.Field_Create_txtEnable.Size = New System.Drawing.Size(116, 20)
        Me.Field_Create_txtEnable.TabIndex = 10
        Me.Field_Create_txtEnable.Text = "Hotkey Active"
        Me.Field_Create_txtEnable.UseVisualStyleBackColor = True
        '
        'Field_Create_lblActive
        '
        Me.Field_Create_lblActive.AutoSize = True
        Me.Field_Create_lblActive.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Field_Create_lblActive.Location = New System.Drawing.Point(5, 117)
        Me.Field_Create_lblActive.Name = "Field_Create_lblActive"
        Me.Field_Create_lblActive.Size = New System.Drawing.Size(70, 13)
        Me.Field_Create_lblActive.TabIndex = 9
        Me.Field_Create_lblActive.Text = "Key Activity:"
        '
        'Field_Create_txtFilter
        '
        Me.Field_Create_txtFilter.FormattingEnabled = True
        Me.Field_Create_txtFilter.Items.AddRange(New Object() {"Letter", "Number"})
        Me.Field_Create_txtFilter.Location = New System.Drawing.Point(87, 83)
        Me.Field_Create_txtFilter.Name = "Field_Create_txtFilter"
        Me.Field_Create_txtFilter.Size = New System.Drawing.Size(76, 21)
        Me.Field_Create_txtFilter.TabIndex = 6
        Me.Field_Create_txtFilter.Text = "Number"
        '
        'Field_Create_txtKey
        '
        Me.Field_Create_txtKey.FormattingEnabled = True
        Me.Field_Create_txtKey.Location = New System.Drawing.Point(168, 83)
        Me.Field_Create_txtKey.Name = "Field_Create_txtKey"
        Me.Field_Create_txtKey.Size = New System.Drawing.Size(39, 21)
        Me.Field_Create_txtKey.TabIndex = 8
        Me.Field_Create_txtKey.Text = "1"
        '
        'Field_Create_lblKey
        '
        Me.Field_Create_lblKey.AutoSize = True
        Me.Field_Create_lblKey.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Field_Create_lblKey.Location = New System.Drawing.Point(5, 86)
        Me.Field_Create_lblKey.Name = "Field_Create_lblKey"
        Me.Field_Create_lblKey.Size = New System.Drawing.Size(83, 13)
        Me.Field_Create_lblKey.TabIndex = 5
        Me.Field_Create_lblKey.Text = "Key Activation:"
        '
        'Field_Create_cmdBrowse
        '
        Me.Field_Create_cmdBrowse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Field_Create_cmdBrowse.Image = My.Resources.Resources.ico_open
        Me.Field_Create_cmdBrowse.Location = New System.Drawing.Point(66, 49)
        Me.Field_Create_cmdBrowse.Name = "Field_Create_cmdBrowse"
        Me.Field_Create_cmdBrowse.Size = New System.Drawing.Size(22, 22)
        Me.Field_Create_cmdBrowse.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Field_Create_cmdBrowse.TabIndex = 4
        Me.Field_Create_cmdBrowse.TabStop = False
        '
        'Field_Create_lblName
        '
        Me.Field_Create_lblName.AutoSize = True
        Me.Field_Create_lblName.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Field_Create_lblName.Location = New System.Drawing.Point(5, 18)
        Me.Field_Create_lblName.Name = "Field_Create_lblName"
        Me.Field_Create_lblName.Size = New System.Drawing.Size(80, 13)
        Me.Field_Create_lblName.TabIndex = 0
        Me.Field_Create_lblName.Text = "Hotkey Name:"
        '
        'Field_Create_txtName
        '
        Me.Field_Create_txtName.Location = New System.Drawing.Point(87, 15)
        Me.Field_Create_txtName.Name = "Field_Create_txtName"
        Me.Field_Create_txtName.Size = New System.Drawing.Size(120, 22)
        Me.Field_Create_txtName.TabIndex = 1
        '
        'Field_Create_pRight
        '
        Me.Field_Create_pRight.Controls.Add(Me.Field_Create_iImage)
        Me.Field_Create_pRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.Field_Create_pRight.Location = New System.Drawing.Point(227, 0)
        Me.Field_Create_pRight.Name = "Field_Create_pRight"
        Me.Field_Create_pRight.Size = New System.Drawing.Size(115, 184)
        Me.Field_Create_pRight.TabIndex = 0
        Me.Field_Create_pRight.TabStop = False
        '
        'Field_Create_iImage
        '
        Me.Field_Create_iImage.BackgroundImage = My.Resources.Resources.img_brush
        Me.Field_Create_iImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Field_Create_iImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Field_Create_iImage.Location = New System.Drawing.Point(3, 18)
        Me.Field_Create_iImage.Name = "Field_Create_iImage"
        Me.Field_Create_iImage.Size = New System.Drawing.Size(109, 163)
        Me.Field_Create_iImage.TabIndex = 0
        Me.Field_Create_iImage.TabStop = False
        '
        'Field_Backups
        '
        Me.Field_Backups.Controls.Add(Me.Field_Backups_pRight)
        Me.Field_Backups.Controls.Add(Me.Border1)
        Me.Field_Backups.Controls.Add(Me.Field_Backups_pLeft)
        Me.Field_Backups.Location = New System.Drawing.Point(0, 0)
        Me.Field_Backups.Name = "Field_Backups"
        Me.Field_Backups.Size = New System.Drawing.Size(342, 184)
        Me.Field_Backups.TabIndex = 3
        '
        'Field_Backups_pRight
        '
        Me.Field_Backups_pRight.Controls.Add(Me.Field_Backups_iImage)
        Me.Field_Backups_pRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Field_Backups_pRight.Location = New System.Drawing.Point(217, 0)
        Me.Field_Backups_pRight.MaximumSize = New System.Drawing.Size(125, 184)
        Me.Field_Backups_pRight.MinimumSize = New System.Drawing.Size(125, 184)
        Me.Field_Backups_pRight.Name = "Field_Backups_pRight"
        Me.Field_Backups_pRight.Size = New System.Drawing.Size(125, 184)
        Me.Field_Backups_pRight.TabIndex = 13
        Me.Field_Backups_pRight.TabStop = False
        '
        'Field_Backups_iImage
        '
        Me.Field_Backups_iImage.BackgroundImage = My.Resources.Resources.img_backups
        Me.Field_Backups_iImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Field_Backups_iImage.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Field_Backups_iImage.Location = New System.Drawing.Point(3, 18)
        Me.Field_Backups_iImage.Name = "Field_Backups_iImage"
        Me.Field_Backups_iImage.Size = New System.Drawing.Size(119, 163)
        Me.Field_Backups_iImage.TabIndex = 1
        Me.Field_Backups_iImage.TabStop = False
        '
        'Border1
        '
        Me.Border1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Border1.Location = New System.Drawing.Point(207, 0)
        Me.Border1.Name = "Border1"
        Me.Border1.Size = New System.Drawing.Size(10, 184)
        Me.Border1.TabIndex = 12
        '
        'Field_Backups_pLeft
        '
        Me.Field_Backups_pLeft.Controls.Add(Me.Field_Backups_pOpen)
        Me.Field_Backups_pLeft.Controls.Add(Me.Field_Backups_pClosed)
        Me.Field_Backups_pLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.Field_Backups_pLeft.Location = New System.Drawing.Point(0, 0)
        Me.Field_Backups_pLeft.Name = "Field_Backups_pLeft"
        Me.Field_Backups_pLeft.Size = New System.Drawing.Size(207, 184)
        Me.Field_Backups_pLeft.TabIndex = 11
        Me.Field_Backups_pLeft.TabStop = False
        '
        'Field_Backups_pClosed
        '
        Me.Field_Backups_pClosed.Controls.Add(Me.List_Backups)
        Me.Field_Backups_pClosed.Controls.Add(Me.Field_Backups_Menu)
        Me.Field_Backups_pClosed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Field_Backups_pClosed.Location = New System.Drawing.Point(3, 18)
        Me.Field_Backups_pClosed.Name = "Field_Backups_pClosed"
        Me.Field_Backups_pClosed.Size = New System.Drawing.Size(201, 163)
        Me.Field_Backups_pClosed.TabIndex = 17
        '
        'List_Backups
        '
        Me.List_Backups.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.List_Backups.Dock = System.Windows.Forms.DockStyle.Fill
        Me.List_Backups.FormattingEnabled = True
        Me.List_Backups.Location = New System.Drawing.Point(0, 0)
        Me.List_Backups.Name = "List_Backups"
        Me.List_Backups.Size = New System.Drawing.Size(201, 138)
        Me.List_Backups.TabIndex = 2
        '
        'Field_Backups_Menu
        '
        Me.Field_Backups_Menu.BackColor = System.Drawing.Color.Transparent
        Me.Field_Backups_Menu.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Field_Backups_Menu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Field_Backups_Menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Field_Backups_cmdCreate, Me.Field_Backups_cmdOpen, Me.Field_Backups_cmdDelete})
        Me.Field_Backups_Menu.Location = New System.Drawing.Point(0, 138)
        Me.Field_Backups_Menu.Name = "Field_Backups_Menu"
        Me.Field_Backups_Menu.Size = New System.Drawing.Size(201, 25)
        Me.Field_Backups_Menu.TabIndex = 3
        Me.Field_Backups_Menu.Text = "ToolStrip2"
        '
        'Field_Backups_cmdCreate
        '
        Me.Field_Backups_cmdCreate.Image = My.Resources.Resources.ico_new
        Me.Field_Backups_cmdCreate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Field_Backups_cmdCreate.Name = "Field_Backups_cmdCreate"
        Me.Field_Backups_cmdCreate.Size = New System.Drawing.Size(61, 22)
        Me.Field_Backups_cmdCreate.Text = "Create"
        '
        'Field_Backups_cmdOpen
        '
        Me.Field_Backups_cmdOpen.Image = My.Resources.Resources.ico_open
        Me.Field_Backups_cmdOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Field_Backups_cmdOpen.Name = "Field_Backups_cmdOpen"
        Me.Field_Backups_cmdOpen.Size = New System.Drawing.Size(56, 22)
        Me.Field_Backups_cmdOpen.Text = "Open"
        '
        'Field_Backups_cmdDelete
        '
        Me.Field_Backups_cmdDelete.Image = My.Resources.Resources.ico_cancel
        Me.Field_Backups_cmdDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Field_Backups_cmdDelete.Name = "Field_Backups_cmdDelete"
        Me.Field_Backups_cmdDelete.Size = New System.Drawing.Size(60, 22)
        Me.Field_Backups_cmdDelete.Text = "Delete"
        '
        'Field_Backups_pOpen
        '
        Me.Field_Backups_pOpen.Controls.Add(Me.List_ViewBackup)
        Me.Field_Backups_pOpen.Controls.Add(Me.Field_Backups_View)
        Me.Field_Backups_pOpen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Field_Backups_pOpen.Location = New System.Drawing.Point(3, 18)
        Me.Field_Backups_pOpen.Name = "Field_Backups_pOpen"
        Me.Field_Backups_pOpen.Size = New System.Drawing.Size(201, 163)
        Me.Field_Backups_pOpen.TabIndex = 16
        Me.Field_Backups_pOpen.Visible = False
        '
        'List_ViewBackup
        '
        Me.List_ViewBackup.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.List_ViewBackup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.List_ViewBackup.FormattingEnabled = True
        Me.List_ViewBackup.Location = New System.Drawing.Point(0, 0)
        Me.List_ViewBackup.Name = "List_ViewBackup"
        Me.List_ViewBackup.Size = New System.Drawing.Size(201, 138)
        Me.List_ViewBackup.TabIndex = 2
        '
        'Field_Backups_View
        '
        Me.Field_Backups_View.BackColor = System.Drawing.Color.Transparent
        Me.Field_Backups_View.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Field_Backups_View.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Field_Backups_View.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Field_Backups_pLeft_cmdRestore, Me.Field_Backups_pLeft_cmdCloseBackup})
        Me.Field_Backups_View.Location = New System.Drawing.Point(0, 138)
        Me.Field_Backups_View.Name = "Field_Backups_View"
        Me.Field_Backups_View.Size = New System.Drawing.Size(201, 25)
        Me.Field_Backups_View.TabIndex = 3
        Me.Field_Backups_View.Text = "ToolStrip2"
        '
        'Field_Backups_pLeft_cmdRestore
        '
        Me.Field_Backups_pLeft_cmdRestore.Image = My.Resources.Resources.ico_save
        Me.Field_Backups_pLeft_cmdRestore.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Field_Backups_pLeft_cmdRestore.Name = "Field_Backups_pLeft_cmdRestore"
        Me.Field_Backups_pLeft_cmdRestore.Size = New System.Drawing.Size(88, 22)
        Me.Field_Backups_pLeft_cmdRestore.Text = "Restore Key"
        '
        'Field_Backups_pLeft_cmdCloseBackup
        '
        Me.Field_Backups_pLeft_cmdCloseBackup.Image = My.Resources.Resources.ico_cancel
        Me.Field_Backups_pLeft_cmdCloseBackup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Field_Backups_pLeft_cmdCloseBackup.Name = "Field_Backups_pLeft_cmdCloseBackup"
        Me.Field_Backups_pLeft_cmdCloseBackup.Size = New System.Drawing.Size(98, 22)
        Me.Field_Backups_pLeft_cmdCloseBackup.Text = "Close Backup"
        '
        'Border6
        '
        Me.Border6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Border6.Location = New System.Drawing.Point(0, 182)
        Me.Border6.Name = "Border6"
        Me.Border6.Size = New System.Drawing.Size(342, 10)
        Me.Border6.TabIndex = 8
        '
        'Field_Content_Title
        '
        Me.Field_Content_Title.Controls.Add(Me.Field_Title_cmdTutorial)
        Me.Field_Content_Title.Controls.Add(Me.Field_Title_cmdActivate)
        Me.Field_Content_Title.Controls.Add(Me.Field_Content_Title_lblTitle)
        Me.Field_Content_Title.Controls.Add(Me.Field_Content_Title_picLogo)
        Me.Field_Content_Title.Location = New System.Drawing.Point(3, 11)
        Me.Field_Content_Title.Name = "Field_Content_Title"
        Me.Field_Content_Title.Size = New System.Drawing.Size(362, 21)
        Me.Field_Content_Title.TabIndex = 7
        '
        'Field_Title_cmdTutorial
        '
        Me.Field_Title_cmdTutorial.Dock = System.Windows.Forms.DockStyle.Right
        Me.Field_Title_cmdTutorial.Image = My.Resources.Resources.ico_info
        Me.Field_Title_cmdTutorial.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Field_Title_cmdTutorial.LinkColor = System.Drawing.Color.Black
        Me.Field_Title_cmdTutorial.Location = New System.Drawing.Point(276, 0)
        Me.Field_Title_cmdTutorial.Name = "Field_Title_cmdTutorial"
        Me.Field_Title_cmdTutorial.Size = New System.Drawing.Size(86, 21)
        Me.Field_Title_cmdTutorial.TabIndex = 4
        Me.Field_Title_cmdTutorial.TabStop = True
        Me.Field_Title_cmdTutorial.Text = "Tutorial"
        Me.Field_Title_cmdTutorial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Field_Title_cmdActivate
        '
        Me.Field_Title_cmdActivate.Dock = System.Windows.Forms.DockStyle.Left
        Me.Field_Title_cmdActivate.Image = My.Resources.Resources.ico_tick
        Me.Field_Title_cmdActivate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Field_Title_cmdActivate.LinkColor = System.Drawing.Color.Black
        Me.Field_Title_cmdActivate.Location = New System.Drawing.Point(128, 0)
        Me.Field_Title_cmdActivate.Name = "Field_Title_cmdActivate"
        Me.Field_Title_cmdActivate.Size = New System.Drawing.Size(98, 21)
        Me.Field_Title_cmdActivate.TabIndex = 3
        Me.Field_Title_cmdActivate.TabStop = True
        Me.Field_Title_cmdActivate.Text = "Activate a Key"
        Me.Field_Title_cmdActivate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Field_Content_Title_lblTitle
        '
        Me.Field_Content_Title_lblTitle.Dock = System.Windows.Forms.DockStyle.Left
        Me.Field_Content_Title_lblTitle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Field_Content_Title_lblTitle.Location = New System.Drawing.Point(23, 0)
        Me.Field_Content_Title_lblTitle.Name = "Field_Content_Title_lblTitle"
        Me.Field_Content_Title_lblTitle.Size = New System.Drawing.Size(105, 21)
        Me.Field_Content_Title_lblTitle.TabIndex = 1
        Me.Field_Content_Title_lblTitle.Text = "Home"
        Me.Field_Content_Title_lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Field_Content_Title_picLogo
        '
        Me.Field_Content_Title_picLogo.Dock = System.Windows.Forms.DockStyle.Left
        Me.Field_Content_Title_picLogo.Image = My.Resources.Resources.ico_home
        Me.Field_Content_Title_picLogo.Location = New System.Drawing.Point(0, 0)
        Me.Field_Content_Title_picLogo.Name = "Field_Content_Title_picLogo"
        Me.Field_Content_Title_picLogo.Size = New System.Drawing.Size(23, 21)
        Me.Field_Content_Title_picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Field_Content_Title_picLogo.TabIndex = 0
        Me.Field_Content_Title_picLogo.TabStop = False
        '
        'Border2
        '
        Me.Border2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Border2.Location = New System.Drawing.Point(3, 18)
        Me.Border2.Name = "Border2"
        Me.Border2.Size = New System.Drawing.Size(10, 205)
        Me.Border2.TabIndex = 6
        '
        'Border3
        '
        Me.Border3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Border3.Location = New System.Drawing.Point(355, 18)
        Me.Border3.Name = "Border3"
        Me.Border3.Size = New System.Drawing.Size(10, 205)
        Me.Border3.TabIndex = 5
        '
        'Graphics_Timer
        '
        Me.Graphics_Timer.Enabled = True
        Me.Graphics_Timer.Interval = 10
        '
        'Field_Taskbar
        '
        Me.Field_Taskbar.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.Field_Taskbar.BalloonTipTitle = "TordaRa"
        Me.Field_Taskbar.ContextMenuStrip = Me.Field_Taskbar_Menu
        Me.Field_Taskbar.Icon = CType(resources.GetObject("Field_Taskbar.Icon"), System.Drawing.Icon)
        Me.Field_Taskbar.Text = "TordaRa"
        Me.Field_Taskbar.Visible = True
        '
        'Field_Taskbar_Menu
        '
        Me.Field_Taskbar_Menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Field_Taskbar_cmdHome, Me.Border8, Me.Field_Taskbar_cmdActivate, Me.Border9, Me.Field_Taskbar_cmdKeys, Me.Field_Taskbar_cmdBackups, Me.Field_Taskbar_cmdSettings, Me.Border10, Me.Field_Taskbar_cmdExit})
        Me.Field_Taskbar_Menu.Name = "Taskbar_Menu"
        Me.Field_Taskbar_Menu.Size = New System.Drawing.Size(173, 154)
        '
        'Field_Taskbar_cmdHome
        '
        Me.Field_Taskbar_cmdHome.Image = My.Resources.Resources.ico_home
        Me.Field_Taskbar_cmdHome.Name = "Field_Taskbar_cmdHome"
        Me.Field_Taskbar_cmdHome.Size = New System.Drawing.Size(172, 22)
        Me.Field_Taskbar_cmdHome.Text = "TordaRa"
        '
        'Border8
        '
        Me.Border8.Name = "Border8"
        Me.Border8.Size = New System.Drawing.Size(169, 6)
        '
        'Field_Taskbar_cmdActivate
        '
        Me.Field_Taskbar_cmdActivate.Image = My.Resources.Resources.ico_tick
        Me.Field_Taskbar_cmdActivate.Name = "Field_Taskbar_cmdActivate"
        Me.Field_Taskbar_cmdActivate.Size = New System.Drawing.Size(172, 22)
        Me.Field_Taskbar_cmdActivate.Text = "Activate Hotkey"
        '
        'Border9
        '
        Me.Border9.Name = "Border9"
        Me.Border9.Size = New System.Drawing.Size(169, 6)
        '
        'Field_Taskbar_cmdKeys
        '
        Me.Field_Taskbar_cmdKeys.Image = My.Resources.Resources.ico_key
        Me.Field_Taskbar_cmdKeys.Name = "Field_Taskbar_cmdKeys"
        Me.Field_Taskbar_cmdKeys.Size = New System.Drawing.Size(172, 22)
        Me.Field_Taskbar_cmdKeys.Text = "View Hotkeys"
        '
        'Field_Taskbar_cmdBackups
        '
        Me.Field_Taskbar_cmdBackups.Image = My.Resources.Resources.ico_backup
        Me.Field_Taskbar_cmdBackups.Name = "Field_Taskbar_cmdBackups"
        Me.Field_Taskbar_cmdBackups.Size = New System.Drawing.Size(172, 22)
        Me.Field_Taskbar_cmdBackups.Text = "View Backups"
        '
        'Field_Taskbar_cmdSettings
        '
        Me.Field_Taskbar_cmdSettings.Image = My.Resources.Resources.ico_settings
        Me.Field_Taskbar_cmdSettings.Name = "Field_Taskbar_cmdSettings"
        Me.Field_Taskbar_cmdSettings.Size = New System.Drawing.Size(172, 22)
        Me.Field_Taskbar_cmdSettings.Text = "View Settings"
        '
        'Border10
        '
        Me.Border10.Name = "Border10"
        Me.Border10.Size = New System.Drawing.Size(169, 6)
        '
        'Field_Taskbar_cmdExit
        '
        Me.Field_Taskbar_cmdExit.Image = My.Resources.Resources.ico_cancel
        Me.Field_Taskbar_cmdExit.Name = "Field_Taskbar_cmdExit"
        Me.Field_Taskbar_cmdExit.Size = New System.Drawing.Size(172, 22)
        Me.Field_Taskbar_cmdExit.Text = "Exit Application"
        '
        'Dialog_Open
        '
        Me.Dialog_Open.Title = "TordaRa"
        '
        'pArchive
        '
        Me.pArchive.Controls.Add(Me.List_Used_Name)
        Me.pArchive.Controls.Add(Me.List_Used_Keys)
        Me.pArchive.Controls.Add(Me.List_Active_Hotkey_Key)
        Me.pArchive.Controls.Add(Me.List_Active_Hotkey_Name)
        Me.pArchive.Location = New System.Drawing.Point(9, 282)
        Me.pArchive.Name = "pArchive"
        Me.pArchive.Size = New System.Drawing.Size(414, 116)
        Me.pArchive.TabIndex = 2
        Me.pArchive.Visible = False
        '
        'List_Used_Name
        '
        Me.List_Used_Name.Dock = System.Windows.Forms.DockStyle.Left
        Me.List_Used_Name.FormattingEnabled = True
        Me.List_Used_Name.Location = New System.Drawing.Point(328, 0)
        Me.List_Used_Name.Name = "List_Used_Name"
        Me.List_Used_Name.Size = New System.Drawing.Size(84, 116)
        Me.List_Used_Name.TabIndex = 3
        '
        'List_Used_Keys
        '
        Me.List_Used_Keys.Dock = System.Windows.Forms.DockStyle.Left
        Me.List_Used_Keys.FormattingEnabled = True
        Me.List_Used_Keys.Location = New System.Drawing.Point(244, 0)
        Me.List_Used_Keys.Name = "List_Used_Keys"
        Me.List_Used_Keys.Size = New System.Drawing.Size(84, 116)
        Me.List_Used_Keys.TabIndex = 2
        '
        'List_Active_Hotkey_Key
        '
        Me.List_Active_Hotkey_Key.Dock = System.Windows.Forms.DockStyle.Left
        Me.List_Active_Hotkey_Key.FormattingEnabled = True
        Me.List_Active_Hotkey_Key.Location = New System.Drawing.Point(120, 0)
        Me.List_Active_Hotkey_Key.Name = "List_Active_Hotkey_Key"
        Me.List_Active_Hotkey_Key.Size = New System.Drawing.Size(124, 116)
        Me.List_Active_Hotkey_Key.TabIndex = 1
        '
        'List_Active_Hotkey_Name
        '
        Me.List_Active_Hotkey_Name.Dock = System.Windows.Forms.DockStyle.Left
        Me.List_Active_Hotkey_Name.FormattingEnabled = True
        Me.List_Active_Hotkey_Name.Location = New System.Drawing.Point(0, 0)
        Me.List_Active_Hotkey_Name.Name = "List_Active_Hotkey_Name"
        Me.List_Active_Hotkey_Name.Size = New System.Drawing.Size(120, 116)
        Me.List_Active_Hotkey_Name.TabIndex = 0
        '
        'img_UK
        '
        Me.img_UK.BackgroundImage = My.Resources.Resources.img_uk
        Me.img_UK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img_UK.Location = New System.Drawing.Point(9, 404)
        Me.img_UK.Name = "img_UK"
        Me.img_UK.Size = New System.Drawing.Size(40, 30)
        Me.img_UK.TabIndex = 1
        Me.img_UK.TabStop = False
        '
        'img_FR
        '
        Me.img_FR.BackgroundImage = My.Resources.Resources.img_fr
        Me.img_FR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img_FR.Location = New System.Drawing.Point(55, 404)
        Me.img_FR.Name = "img_FR"
        Me.img_FR.Size = New System.Drawing.Size(40, 30)
        Me.img_FR.TabIndex = 3
        Me.img_FR.TabStop = False
        '
        'Hotkeys_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.img_background
        Me.ClientSize = New System.Drawing.Size(433, 239)
        Me.ControlBox = False
        Me.Controls.Add(Me.img_FR)
        Me.Controls.Add(Me.img_UK)
        Me.Controls.Add(Me.pArchive)
        Me.Controls.Add(Me.Field)
        Me.Controls.Add(Me.Field_Menu)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Hotkeys_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TordaRa 1.2.0"
        Me.Field_Menu.ResumeLayout(False)
        Me.Field_Menu.PerformLayout()
        Me.Field_Content_Menu.ResumeLayout(False)
        Me.Field_Content_Menu.PerformLayout()
        Me.Field.ResumeLayout(False)
        Me.Field_Content.ResumeLayout(False)
        Me.Field_Keys.ResumeLayout(False)
        Me.Field_Keys_pRight.ResumeLayout(False)
        CType(Me.Field_Keys_imgImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Keys_pLeft.ResumeLayout(False)
        Me.Field_Keys_pLeft.PerformLayout()
        Me.Field_Keys_Menu.ResumeLayout(False)
        Me.Field_Keys_Menu.PerformLayout()
        Me.Field_Home.ResumeLayout(False)
        Me.Field_Home_pInfo.ResumeLayout(False)
        Me.Field_Home_pInfo.PerformLayout()
        CType(Me.Field_Home_iInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Home_pLanguage.ResumeLayout(False)
        Me.Field_Home_pLanguage.PerformLayout()
        CType(Me.Field_Home_iLanguage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Home_pContact.ResumeLayout(False)
        Me.Field_Home_pContact.PerformLayout()
        CType(Me.Field_Home_iMail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Settings.ResumeLayout(False)
        Me.Field_Settings_TabControl.ResumeLayout(False)
        Me.Field_Settings_Behaviours.ResumeLayout(False)
        Me.Field_Settings_Behaviours_pRight.ResumeLayout(False)
        CType(Me.Field_Settings_Behaviours_iImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Settings_Behaviours_pLeft.ResumeLayout(False)
        Me.Field_Settings_Behaviours_pLeft.PerformLayout()
        Me.Field_Settings_Updates.ResumeLayout(False)
        Me.Field_Settings_Updates_pRight.ResumeLayout(False)
        CType(Me.Field_Settings_Updates_iImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Settings_Updates_pLeft.ResumeLayout(False)
        Me.Field_Settings_Updates_pLeft.PerformLayout()
        Me.Field_Settings_Data.ResumeLayout(False)
        Me.Field_Settings_Data_pRight.ResumeLayout(False)
        Me.Field_Settings_Data_pLeft.ResumeLayout(False)
        Me.Field_Settings_Language.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Field_Settings_Language_imgLanguage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Field_Create.ResumeLayout(False)
        Me.Field_Create_pLeft.ResumeLayout(False)
        Me.Field_Create_pLeft.PerformLayout()
        CType(Me.Field_Create_cmdBrowse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Create_pRight.ResumeLayout(False)
        CType(Me.Field_Create_iImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Backups.ResumeLayout(False)
        Me.Field_Backups_pRight.ResumeLayout(False)
        CType(Me.Field_Backups_iImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Backups_pLeft.ResumeLayout(False)
        Me.Field_Backups_pClosed.ResumeLayout(False)
        Me.Field_Backups_pClosed.PerformLayout()
        Me.Field_Backups_Menu.ResumeLayout(False)
        Me.Field_Backups_Menu.PerformLayout()
        Me.Field_Backups_pOpen.ResumeLayout(False)
        Me.Field_Backups_pOpen.PerformLayout()
        Me.Field_Backups_View.ResumeLayout(False)
        Me.Field_Backups_View.PerformLayout()
        Me.Field_Content_Title.ResumeLayout(False)
        CType(Me.Field_Content_Title_picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Taskbar_Menu.ResumeLayout(False)
        Me.pArchive.ResumeLayout(False)
        CType(Me.img_UK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_FR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
