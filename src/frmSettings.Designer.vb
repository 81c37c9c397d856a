Partial Class frmSettings
    Inherits RallaLin.frmFormBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettings))
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.ImageList16 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkCheckForUpdates = New System.Windows.Forms.CheckBox()
        Me.cmbLanguage = New System.Windows.Forms.ComboBox()
        Me.chkPlayScreenshotSound = New System.Windows.Forms.CheckBox()
        Me.tabSettings = New System.Windows.Forms.TabControl()
        Me.tabPageGeneral = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.numDelayedScreenshotDelayTime = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.uctlDelayedScreenshotShortcut = New RallaLin.uctlShortcut()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.uctlAreaScreenshotShortcut = New RallaLin.uctlShortcut()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkShowMouseCursor = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.uctlScreenshotShortcut = New RallaLin.uctlShortcut()
        Me.tabServer = New System.Windows.Forms.TabPage()
        Me.cmdServerUp = New System.Windows.Forms.Button()
        Me.cmdServerDown = New System.Windows.Forms.Button()
        Me.chkNoServerMessageAtStart = New System.Windows.Forms.CheckBox()
        Me.cmdServerDelete = New System.Windows.Forms.Button()
        Me.cmdServerEdit = New System.Windows.Forms.Button()
        Me.cmdServerNew = New System.Windows.Forms.Button()
        Me.gridServer = New System.Windows.Forms.DataGridView()
        Me.ServerType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServerSettings = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tabCustomCommands = New System.Windows.Forms.TabPage()
        Me.cmdCustomCommandUp = New System.Windows.Forms.Button()
        Me.cmdCustomCommandDown = New System.Windows.Forms.Button()
        Me.gridCustomCommands = New System.Windows.Forms.DataGridView()
        Me.CustomCommandColumnName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomCommandColumnURL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomCommandColumnShortcut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmdCustomCommandDelete = New System.Windows.Forms.Button()
        Me.cmdCustomCommandEdit = New System.Windows.Forms.Button()
        Me.cmdCustomCommandNew = New System.Windows.Forms.Button()
        Me.tabDefaultValues = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cmdHighlightColor = New RallaLin.uctlColorDropDownButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.cmdImageBorderStyle = New RallaLin.uctlLineStyleExtDropDownButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cmdNoScreenshotBackColor = New RallaLin.uctlColorDropDownButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmdShapeLineStyle = New RallaLin.uctlLineStyleDropDownButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmdShapeColor = New RallaLin.uctlColorDropDownButton()
        Me.cmdShapeLineWidth = New RallaLin.uctlLineDropDownButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cmbTextSize = New RallaLin.uctlFontSizeComboBox()
        Me.cmbTextFont = New RallaLin.uctlFontComboBox()
        Me.chkTextUnderline = New RallaLin.uctlButton()
        Me.chkTextItalic = New RallaLin.uctlButton()
        Me.chkTextBold = New RallaLin.uctlButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmdTextColor = New RallaLin.uctlColorDropDownButton()
        Me.tabMagnifier = New System.Windows.Forms.TabPage()
        Me.cmbMagnifierStyle = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.numMagnifierZoomFactor = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.numMagnifierSize = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.uctlMagnifierShortcut = New RallaLin.uctlShortcut()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tabUpdate = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.chkUpdateProxyAuthentication = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtUpdateProxyUserName = New System.Windows.Forms.TextBox()
        Me.numUpdateProxyPort = New System.Windows.Forms.NumericUpDown()
        Me.txtUpdateProxyPassword = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtUpdateProxyAddress = New System.Windows.Forms.TextBox()
        Me.chkUpdateUseProxy = New System.Windows.Forms.CheckBox()
        Me.cmnuServerEdit = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmdServerCEditNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdServerCEditOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdServerCEditDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuServerNew = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmdServerCNewNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmnuCommandEdit = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmdCommandCEditNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdCommandCEditOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdCommandCEditDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuCommandNew = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmdCommandCNewNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cmdInvertedHighlightColor = New RallaLin.uctlColorDropDownButton()
        Me.tabSettings.SuspendLayout()
        Me.tabPageGeneral.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDelayedScreenshotDelayTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabServer.SuspendLayout()
        CType(Me.gridServer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCustomCommands.SuspendLayout()
        CType(Me.gridCustomCommands, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDefaultValues.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.tabMagnifier.SuspendLayout()
        CType(Me.numMagnifierZoomFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMagnifierSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabUpdate.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.numUpdateProxyPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmnuServerEdit.SuspendLayout()
        Me.cmnuServerNew.SuspendLayout()
        Me.cmnuCommandEdit.SuspendLayout()
        Me.cmnuCommandNew.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(505, 348)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(104, 26)
        Me.cmdCancel.TabIndex = 8
        Me.cmdCancel.Tag = "37"
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'ImageList16
        '
        Me.ImageList16.ImageStream = CType(resources.GetObject("ImageList16.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList16.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList16.Images.SetKeyName(0, "new_blue.ico")
        Me.ImageList16.Images.SetKeyName(1, "delete_blue.ico")
        Me.ImageList16.Images.SetKeyName(2, "folder_blue.ico")
        Me.ImageList16.Images.SetKeyName(3, "settings.ico")
        Me.ImageList16.Images.SetKeyName(4, "gear.ico")
        Me.ImageList16.Images.SetKeyName(5, "user.ico")
        Me.ImageList16.Images.SetKeyName(6, "shapes.ico")
        Me.ImageList16.Images.SetKeyName(7, "globe.ico")
        Me.ImageList16.Images.SetKeyName(8, "save.ico")
        Me.ImageList16.Images.SetKeyName(9, "arrow_up.ico")
        Me.ImageList16.Images.SetKeyName(10, "arrow_down.ico")
        Me.ImageList16.Images.SetKeyName(11, "zoom.ico")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(67, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Tag = "60"
        Me.Label1.Text = "Shortcut"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(241, 151)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(302, 11)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "URL"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkCheckForUpdates
        '
        Me.chkCheckForUpdates.AutoSize = True
        Me.chkCheckForUpdates.Location = New System.Drawing.Point(22, 20)
        Me.chkCheckForUpdates.Name = "chkCheckForUpdates"
        Me.chkCheckForUpdates.Size = New System.Drawing.Size(177, 17)
        Me.chkCheckForUpdates.TabIndex = 44
        Me.chkCheckForUpdates.Tag = "73"
        Me.chkCheckForUpdates.Text = "Check for Updates automaticaly"
        Me.chkCheckForUpdates.UseVisualStyleBackColor = True
        '
        'cmbLanguage
        '
        Me.cmbLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLanguage.FormattingEnabled = True
        Me.cmbLanguage.Location = New System.Drawing.Point(70, 19)
        Me.cmbLanguage.Name = "cmbLanguage"
        Me.cmbLanguage.Size = New System.Drawing.Size(137, 21)
        Me.cmbLanguage.TabIndex = 46
        '
        'chkPlayScreenshotSound
        '
        Me.chkPlayScreenshotSound.AutoSize = True
        Me.chkPlayScreenshotSound.Location = New System.Drawing.Point(70, 46)
        Me.chkPlayScreenshotSound.Name = "chkPlayScreenshotSound"
        Me.chkPlayScreenshotSound.Size = New System.Drawing.Size(78, 17)
        Me.chkPlayScreenshotSound.TabIndex = 48
        Me.chkPlayScreenshotSound.Tag = "61"
        Me.chkPlayScreenshotSound.Text = "Play sound"
        Me.chkPlayScreenshotSound.UseVisualStyleBackColor = True
        '
        'tabSettings
        '
        Me.tabSettings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabSettings.Controls.Add(Me.tabPageGeneral)
        Me.tabSettings.Controls.Add(Me.tabServer)
        Me.tabSettings.Controls.Add(Me.tabCustomCommands)
        Me.tabSettings.Controls.Add(Me.tabDefaultValues)
        Me.tabSettings.Controls.Add(Me.tabMagnifier)
        Me.tabSettings.Controls.Add(Me.tabUpdate)
        Me.tabSettings.ImageList = Me.ImageList16
        Me.tabSettings.Location = New System.Drawing.Point(5, 5)
        Me.tabSettings.Name = "tabSettings"
        Me.tabSettings.SelectedIndex = 0
        Me.tabSettings.Size = New System.Drawing.Size(612, 337)
        Me.tabSettings.TabIndex = 51
        '
        'tabPageGeneral
        '
        Me.tabPageGeneral.Controls.Add(Me.GroupBox9)
        Me.tabPageGeneral.Controls.Add(Me.GroupBox3)
        Me.tabPageGeneral.Controls.Add(Me.GroupBox4)
        Me.tabPageGeneral.Controls.Add(Me.GroupBox2)
        Me.tabPageGeneral.ImageKey = "settings.ico"
        Me.tabPageGeneral.Location = New System.Drawing.Point(4, 23)
        Me.tabPageGeneral.Name = "tabPageGeneral"
        Me.tabPageGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageGeneral.Size = New System.Drawing.Size(604, 310)
        Me.tabPageGeneral.TabIndex = 0
        Me.tabPageGeneral.Tag = "52"
        Me.tabPageGeneral.Text = "General"
        Me.tabPageGeneral.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.Controls.Add(Me.PictureBox3)
        Me.GroupBox9.Controls.Add(Me.Label15)
        Me.GroupBox9.Controls.Add(Me.numDelayedScreenshotDelayTime)
        Me.GroupBox9.Controls.Add(Me.Label14)
        Me.GroupBox9.Controls.Add(Me.uctlDelayedScreenshotShortcut)
        Me.GroupBox9.Controls.Add(Me.Label13)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 221)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(592, 82)
        Me.GroupBox9.TabIndex = 56
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Tag = "150"
        Me.GroupBox9.Text = "Delayed Screenshot"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.photo_time
        Me.PictureBox3.Location = New System.Drawing.Point(6, 17)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.TabIndex = 54
        Me.PictureBox3.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(223, 53)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 13)
        Me.Label15.TabIndex = 53
        Me.Label15.Tag = "177"
        Me.Label15.Text = "sec"
        '
        'numDelayedScreenshotDelayTime
        '
        Me.numDelayedScreenshotDelayTime.Location = New System.Drawing.Point(153, 51)
        Me.numDelayedScreenshotDelayTime.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numDelayedScreenshotDelayTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDelayedScreenshotDelayTime.Name = "numDelayedScreenshotDelayTime"
        Me.numDelayedScreenshotDelayTime.Size = New System.Drawing.Size(64, 20)
        Me.numDelayedScreenshotDelayTime.TabIndex = 52
        Me.numDelayedScreenshotDelayTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numDelayedScreenshotDelayTime.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(67, 53)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 13)
        Me.Label14.TabIndex = 51
        Me.Label14.Tag = "167"
        Me.Label14.Text = "Delay"
        '
        'uctlDelayedScreenshotShortcut
        '
        Me.uctlDelayedScreenshotShortcut.Location = New System.Drawing.Point(153, 17)
        Me.uctlDelayedScreenshotShortcut.Name = "uctlDelayedScreenshotShortcut"
        Me.uctlDelayedScreenshotShortcut.Shortcut = Nothing
        Me.uctlDelayedScreenshotShortcut.Size = New System.Drawing.Size(217, 23)
        Me.uctlDelayedScreenshotShortcut.TabIndex = 50
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(67, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 13)
        Me.Label13.TabIndex = 10
        Me.Label13.Tag = "60"
        Me.Label13.Text = "Shortcut"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.PictureBox2)
        Me.GroupBox3.Controls.Add(Me.uctlAreaScreenshotShortcut)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 167)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(592, 48)
        Me.GroupBox3.TabIndex = 55
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Tag = "62"
        Me.GroupBox3.Text = "Area Screenshot"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.photo_2
        Me.PictureBox2.Location = New System.Drawing.Point(6, 17)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.TabIndex = 51
        Me.PictureBox2.TabStop = False
        '
        'uctlAreaScreenshotShortcut
        '
        Me.uctlAreaScreenshotShortcut.Location = New System.Drawing.Point(153, 17)
        Me.uctlAreaScreenshotShortcut.Name = "uctlAreaScreenshotShortcut"
        Me.uctlAreaScreenshotShortcut.Shortcut = Nothing
        Me.uctlAreaScreenshotShortcut.Size = New System.Drawing.Size(217, 23)
        Me.uctlAreaScreenshotShortcut.TabIndex = 50
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(67, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Tag = "60"
        Me.Label2.Text = "Shortcut"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.cmbLanguage)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(592, 54)
        Me.GroupBox4.TabIndex = 54
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Tag = "58"
        Me.GroupBox4.Text = "Language"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.chkShowMouseCursor)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Controls.Add(Me.uctlScreenshotShortcut)
        Me.GroupBox2.Controls.Add(Me.chkPlayScreenshotSound)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(592, 97)
        Me.GroupBox2.TabIndex = 52
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "59"
        Me.GroupBox2.Text = "Screenshot"
        '
        'chkShowMouseCursor
        '
        Me.chkShowMouseCursor.AutoSize = True
        Me.chkShowMouseCursor.Location = New System.Drawing.Point(70, 69)
        Me.chkShowMouseCursor.Name = "chkShowMouseCursor"
        Me.chkShowMouseCursor.Size = New System.Drawing.Size(187, 17)
        Me.chkShowMouseCursor.TabIndex = 51
        Me.chkShowMouseCursor.Tag = "247"
        Me.chkShowMouseCursor.Text = "Show mouse cursor in Screenshot"
        Me.chkShowMouseCursor.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.photo
        Me.PictureBox1.Location = New System.Drawing.Point(6, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabIndex = 50
        Me.PictureBox1.TabStop = False
        '
        'uctlScreenshotShortcut
        '
        Me.uctlScreenshotShortcut.Location = New System.Drawing.Point(153, 17)
        Me.uctlScreenshotShortcut.Name = "uctlScreenshotShortcut"
        Me.uctlScreenshotShortcut.Shortcut = Nothing
        Me.uctlScreenshotShortcut.Size = New System.Drawing.Size(217, 23)
        Me.uctlScreenshotShortcut.TabIndex = 49
        '
        'tabServer
        '
        Me.tabServer.Controls.Add(Me.cmdServerUp)
        Me.tabServer.Controls.Add(Me.cmdServerDown)
        Me.tabServer.Controls.Add(Me.chkNoServerMessageAtStart)
        Me.tabServer.Controls.Add(Me.cmdServerDelete)
        Me.tabServer.Controls.Add(Me.cmdServerEdit)
        Me.tabServer.Controls.Add(Me.cmdServerNew)
        Me.tabServer.Controls.Add(Me.gridServer)
        Me.tabServer.ImageKey = "gear.ico"
        Me.tabServer.Location = New System.Drawing.Point(4, 23)
        Me.tabServer.Name = "tabServer"
        Me.tabServer.Padding = New System.Windows.Forms.Padding(3)
        Me.tabServer.Size = New System.Drawing.Size(604, 310)
        Me.tabServer.TabIndex = 3
        Me.tabServer.Tag = "53"
        Me.tabServer.Text = "Server"
        Me.tabServer.UseVisualStyleBackColor = True
        '
        'cmdServerUp
        '
        Me.cmdServerUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdServerUp.ImageIndex = 9
        Me.cmdServerUp.ImageList = Me.ImageList16
        Me.cmdServerUp.Location = New System.Drawing.Point(547, 117)
        Me.cmdServerUp.Name = "cmdServerUp"
        Me.cmdServerUp.Size = New System.Drawing.Size(51, 26)
        Me.cmdServerUp.TabIndex = 12
        Me.cmdServerUp.UseVisualStyleBackColor = True
        '
        'cmdServerDown
        '
        Me.cmdServerDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdServerDown.ImageIndex = 10
        Me.cmdServerDown.ImageList = Me.ImageList16
        Me.cmdServerDown.Location = New System.Drawing.Point(547, 146)
        Me.cmdServerDown.Name = "cmdServerDown"
        Me.cmdServerDown.Size = New System.Drawing.Size(51, 26)
        Me.cmdServerDown.TabIndex = 11
        Me.cmdServerDown.UseVisualStyleBackColor = True
        '
        'chkNoServerMessageAtStart
        '
        Me.chkNoServerMessageAtStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkNoServerMessageAtStart.AutoSize = True
        Me.chkNoServerMessageAtStart.Location = New System.Drawing.Point(6, 287)
        Me.chkNoServerMessageAtStart.Name = "chkNoServerMessageAtStart"
        Me.chkNoServerMessageAtStart.Size = New System.Drawing.Size(235, 17)
        Me.chkNoServerMessageAtStart.TabIndex = 4
        Me.chkNoServerMessageAtStart.Tag = "130"
        Me.chkNoServerMessageAtStart.Text = "Show message on start, if server list is empty"
        Me.chkNoServerMessageAtStart.UseVisualStyleBackColor = True
        '
        'cmdServerDelete
        '
        Me.cmdServerDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdServerDelete.ImageIndex = 1
        Me.cmdServerDelete.ImageList = Me.ImageList16
        Me.cmdServerDelete.Location = New System.Drawing.Point(547, 64)
        Me.cmdServerDelete.Name = "cmdServerDelete"
        Me.cmdServerDelete.Size = New System.Drawing.Size(51, 26)
        Me.cmdServerDelete.TabIndex = 3
        Me.cmdServerDelete.UseVisualStyleBackColor = True
        '
        'cmdServerEdit
        '
        Me.cmdServerEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdServerEdit.ImageIndex = 2
        Me.cmdServerEdit.ImageList = Me.ImageList16
        Me.cmdServerEdit.Location = New System.Drawing.Point(547, 35)
        Me.cmdServerEdit.Name = "cmdServerEdit"
        Me.cmdServerEdit.Size = New System.Drawing.Size(51, 26)
        Me.cmdServerEdit.TabIndex = 2
        Me.cmdServerEdit.UseVisualStyleBackColor = True
        '
        'cmdServerNew
        '
        Me.cmdServerNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdServerNew.ImageIndex = 0
        Me.cmdServerNew.ImageList = Me.ImageList16
        Me.cmdServerNew.Location = New System.Drawing.Point(547, 6)
        Me.cmdServerNew.Name = "cmdServerNew"
        Me.cmdServerNew.Size = New System.Drawing.Size(51, 26)
        Me.cmdServerNew.TabIndex = 1
        Me.cmdServerNew.UseVisualStyleBackColor = True
        '
        'gridServer
        '
        Me.gridServer.AllowUserToResizeRows = False
        Me.gridServer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridServer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridServer.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ServerType, Me.ServerName, Me.ServerSettings})
        Me.gridServer.Location = New System.Drawing.Point(6, 6)
        Me.gridServer.MultiSelect = False
        Me.gridServer.Name = "gridServer"
        Me.gridServer.RowHeadersVisible = False
        Me.gridServer.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridServer.Size = New System.Drawing.Size(535, 275)
        Me.gridServer.TabIndex = 0
        Me.gridServer.VirtualMode = True
        '
        'ServerType
        '
        Me.ServerType.DataPropertyName = "ServerType"
        Me.ServerType.HeaderText = "Type"
        Me.ServerType.Name = "ServerType"
        Me.ServerType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ServerType.Width = 122
        '
        'ServerName
        '
        Me.ServerName.DataPropertyName = "ServerName"
        Me.ServerName.HeaderText = "Name"
        Me.ServerName.Name = "ServerName"
        Me.ServerName.ReadOnly = True
        Me.ServerName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ServerName.Width = 130
        '
        'ServerSettings
        '
        Me.ServerSettings.DataPropertyName = "ServerSettings"
        Me.ServerSettings.HeaderText = "Settings"
        Me.ServerSettings.Name = "ServerSettings"
        Me.ServerSettings.ReadOnly = True
        Me.ServerSettings.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ServerSettings.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ServerSettings.Width = 254
        '
        'tabCustomCommands
        '
        Me.tabCustomCommands.Controls.Add(Me.cmdCustomCommandUp)
        Me.tabCustomCommands.Controls.Add(Me.cmdCustomCommandDown)
        Me.tabCustomCommands.Controls.Add(Me.gridCustomCommands)
        Me.tabCustomCommands.Controls.Add(Me.cmdCustomCommandDelete)
        Me.tabCustomCommands.Controls.Add(Me.cmdCustomCommandEdit)
        Me.tabCustomCommands.Controls.Add(Me.cmdCustomCommandNew)
        Me.tabCustomCommands.ImageKey = "user.ico"
        Me.tabCustomCommands.Location = New System.Drawing.Point(4, 23)
        Me.tabCustomCommands.Name = "tabCustomCommands"
        Me.tabCustomCommands.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCustomCommands.Size = New System.Drawing.Size(604, 310)
        Me.tabCustomCommands.TabIndex = 1
        Me.tabCustomCommands.Tag = "54"
        Me.tabCustomCommands.Text = "Custom Commands"
        Me.tabCustomCommands.UseVisualStyleBackColor = True
        '
        'cmdCustomCommandUp
        '
        Me.cmdCustomCommandUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCustomCommandUp.ImageIndex = 9
        Me.cmdCustomCommandUp.ImageList = Me.ImageList16
        Me.cmdCustomCommandUp.Location = New System.Drawing.Point(547, 117)
        Me.cmdCustomCommandUp.Name = "cmdCustomCommandUp"
        Me.cmdCustomCommandUp.Size = New System.Drawing.Size(51, 26)
        Me.cmdCustomCommandUp.TabIndex = 10
        Me.cmdCustomCommandUp.UseVisualStyleBackColor = True
        '
        'cmdCustomCommandDown
        '
        Me.cmdCustomCommandDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCustomCommandDown.ImageIndex = 10
        Me.cmdCustomCommandDown.ImageList = Me.ImageList16
        Me.cmdCustomCommandDown.Location = New System.Drawing.Point(547, 146)
        Me.cmdCustomCommandDown.Name = "cmdCustomCommandDown"
        Me.cmdCustomCommandDown.Size = New System.Drawing.Size(51, 26)
        Me.cmdCustomCommandDown.TabIndex = 9
        Me.cmdCustomCommandDown.UseVisualStyleBackColor = True
        '
        'gridCustomCommands
        '
        Me.gridCustomCommands.AllowUserToResizeRows = False
        Me.gridCustomCommands.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridCustomCommands.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridCustomCommands.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomCommandColumnName, Me.CustomCommandColumnURL, Me.CustomCommandColumnShortcut})
        Me.gridCustomCommands.Location = New System.Drawing.Point(6, 6)
        Me.gridCustomCommands.MultiSelect = False
        Me.gridCustomCommands.Name = "gridCustomCommands"
        Me.gridCustomCommands.RowHeadersVisible = False
        Me.gridCustomCommands.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridCustomCommands.Size = New System.Drawing.Size(535, 298)
        Me.gridCustomCommands.TabIndex = 8
        '
        'CustomCommandColumnName
        '
        Me.CustomCommandColumnName.DataPropertyName = "CommandName"
        Me.CustomCommandColumnName.HeaderText = "Name"
        Me.CustomCommandColumnName.Name = "CustomCommandColumnName"
        Me.CustomCommandColumnName.ReadOnly = True
        Me.CustomCommandColumnName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CustomCommandColumnName.Width = 130
        '
        'CustomCommandColumnURL
        '
        Me.CustomCommandColumnURL.DataPropertyName = "URL"
        Me.CustomCommandColumnURL.HeaderText = "URL"
        Me.CustomCommandColumnURL.Name = "CustomCommandColumnURL"
        Me.CustomCommandColumnURL.ReadOnly = True
        Me.CustomCommandColumnURL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CustomCommandColumnURL.Width = 196
        '
        'CustomCommandColumnShortcut
        '
        Me.CustomCommandColumnShortcut.DataPropertyName = "Shortcut"
        Me.CustomCommandColumnShortcut.HeaderText = "Shortcut"
        Me.CustomCommandColumnShortcut.Name = "CustomCommandColumnShortcut"
        Me.CustomCommandColumnShortcut.ReadOnly = True
        Me.CustomCommandColumnShortcut.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CustomCommandColumnShortcut.Width = 180
        '
        'cmdCustomCommandDelete
        '
        Me.cmdCustomCommandDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCustomCommandDelete.ImageIndex = 1
        Me.cmdCustomCommandDelete.ImageList = Me.ImageList16
        Me.cmdCustomCommandDelete.Location = New System.Drawing.Point(547, 64)
        Me.cmdCustomCommandDelete.Name = "cmdCustomCommandDelete"
        Me.cmdCustomCommandDelete.Size = New System.Drawing.Size(51, 26)
        Me.cmdCustomCommandDelete.TabIndex = 7
        Me.cmdCustomCommandDelete.UseVisualStyleBackColor = True
        '
        'cmdCustomCommandEdit
        '
        Me.cmdCustomCommandEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCustomCommandEdit.ImageIndex = 2
        Me.cmdCustomCommandEdit.ImageList = Me.ImageList16
        Me.cmdCustomCommandEdit.Location = New System.Drawing.Point(547, 35)
        Me.cmdCustomCommandEdit.Name = "cmdCustomCommandEdit"
        Me.cmdCustomCommandEdit.Size = New System.Drawing.Size(51, 26)
        Me.cmdCustomCommandEdit.TabIndex = 6
        Me.cmdCustomCommandEdit.UseVisualStyleBackColor = True
        '
        'cmdCustomCommandNew
        '
        Me.cmdCustomCommandNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCustomCommandNew.ImageIndex = 0
        Me.cmdCustomCommandNew.ImageList = Me.ImageList16
        Me.cmdCustomCommandNew.Location = New System.Drawing.Point(547, 6)
        Me.cmdCustomCommandNew.Name = "cmdCustomCommandNew"
        Me.cmdCustomCommandNew.Size = New System.Drawing.Size(51, 26)
        Me.cmdCustomCommandNew.TabIndex = 5
        Me.cmdCustomCommandNew.UseVisualStyleBackColor = True
        '
        'tabDefaultValues
        '
        Me.tabDefaultValues.Controls.Add(Me.GroupBox11)
        Me.tabDefaultValues.Controls.Add(Me.GroupBox10)
        Me.tabDefaultValues.Controls.Add(Me.GroupBox8)
        Me.tabDefaultValues.Controls.Add(Me.GroupBox7)
        Me.tabDefaultValues.Controls.Add(Me.GroupBox6)
        Me.tabDefaultValues.Controls.Add(Me.GroupBox5)
        Me.tabDefaultValues.ImageKey = "shapes.ico"
        Me.tabDefaultValues.Location = New System.Drawing.Point(4, 23)
        Me.tabDefaultValues.Name = "tabDefaultValues"
        Me.tabDefaultValues.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDefaultValues.Size = New System.Drawing.Size(604, 310)
        Me.tabDefaultValues.TabIndex = 2
        Me.tabDefaultValues.Tag = "55"
        Me.tabDefaultValues.Text = "Default Values"
        Me.tabDefaultValues.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label24)
        Me.GroupBox10.Controls.Add(Me.cmdHighlightColor)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 206)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(287, 54)
        Me.GroupBox10.TabIndex = 59
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Tag = "237"
        Me.GroupBox10.Text = "Highlight area"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(35, 24)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(31, 13)
        Me.Label24.TabIndex = 44
        Me.Label24.Tag = "66"
        Me.Label24.Text = "Color"
        '
        'cmdHighlightColor
        '
        Me.cmdHighlightColor.AutoSelect = False
        Me.cmdHighlightColor.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdHighlightColor.ButtonText = Nothing
        Me.cmdHighlightColor.Color = System.Drawing.Color.Empty
        Me.cmdHighlightColor.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdHighlightColor.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdHighlightColor.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdHighlightColor.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdHighlightColor.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdHighlightColor.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdHighlightColor.ImageIndex = -1
        Me.cmdHighlightColor.ImageIndexMouseDown = -1
        Me.cmdHighlightColor.ImageIndexMouseOver = -1
        Me.cmdHighlightColor.ImageList = Nothing
        Me.cmdHighlightColor.Location = New System.Drawing.Point(123, 19)
        Me.cmdHighlightColor.Name = "cmdHighlightColor"
        Me.cmdHighlightColor.Selected = False
        Me.cmdHighlightColor.Size = New System.Drawing.Size(34, 22)
        Me.cmdHighlightColor.TabIndex = 1
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.cmdImageBorderStyle)
        Me.GroupBox8.Controls.Add(Me.Label11)
        Me.GroupBox8.Location = New System.Drawing.Point(304, 92)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(294, 49)
        Me.GroupBox8.TabIndex = 58
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Tag = "29"
        Me.GroupBox8.Text = "Image"
        '
        'cmdImageBorderStyle
        '
        Me.cmdImageBorderStyle.AutoSelect = False
        Me.cmdImageBorderStyle.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdImageBorderStyle.ButtonText = Nothing
        Me.cmdImageBorderStyle.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdImageBorderStyle.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdImageBorderStyle.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdImageBorderStyle.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdImageBorderStyle.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdImageBorderStyle.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdImageBorderStyle.ImageIndex = -1
        Me.cmdImageBorderStyle.ImageIndexMouseDown = -1
        Me.cmdImageBorderStyle.ImageIndexMouseOver = -1
        Me.cmdImageBorderStyle.ImageList = Nothing
        Me.cmdImageBorderStyle.LineStyle = RallaLin.enumLineStyle.Solid
        Me.cmdImageBorderStyle.Location = New System.Drawing.Point(135, 17)
        Me.cmdImageBorderStyle.Name = "cmdImageBorderStyle"
        Me.cmdImageBorderStyle.Selected = False
        Me.cmdImageBorderStyle.Size = New System.Drawing.Size(34, 22)
        Me.cmdImageBorderStyle.TabIndex = 45
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(13, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 13)
        Me.Label11.TabIndex = 44
        Me.Label11.Tag = "30"
        Me.Label11.Text = "Border style"
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.cmdNoScreenshotBackColor)
        Me.GroupBox7.Location = New System.Drawing.Point(304, 147)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(294, 49)
        Me.GroupBox7.TabIndex = 57
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Tag = "145"
        Me.GroupBox7.Text = "No screenshot area"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(13, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 13)
        Me.Label12.TabIndex = 44
        Me.Label12.Tag = "146"
        Me.Label12.Text = "Backcolor"
        '
        'cmdNoScreenshotBackColor
        '
        Me.cmdNoScreenshotBackColor.AutoSelect = False
        Me.cmdNoScreenshotBackColor.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdNoScreenshotBackColor.ButtonText = Nothing
        Me.cmdNoScreenshotBackColor.Color = System.Drawing.Color.Empty
        Me.cmdNoScreenshotBackColor.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdNoScreenshotBackColor.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdNoScreenshotBackColor.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdNoScreenshotBackColor.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdNoScreenshotBackColor.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdNoScreenshotBackColor.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdNoScreenshotBackColor.ImageIndex = -1
        Me.cmdNoScreenshotBackColor.ImageIndexMouseDown = -1
        Me.cmdNoScreenshotBackColor.ImageIndexMouseOver = -1
        Me.cmdNoScreenshotBackColor.ImageList = Nothing
        Me.cmdNoScreenshotBackColor.Location = New System.Drawing.Point(135, 16)
        Me.cmdNoScreenshotBackColor.Name = "cmdNoScreenshotBackColor"
        Me.cmdNoScreenshotBackColor.Selected = False
        Me.cmdNoScreenshotBackColor.Size = New System.Drawing.Size(34, 22)
        Me.cmdNoScreenshotBackColor.TabIndex = 1
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cmdShapeLineStyle)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Controls.Add(Me.cmdShapeColor)
        Me.GroupBox6.Controls.Add(Me.cmdShapeLineWidth)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 92)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(287, 104)
        Me.GroupBox6.TabIndex = 56
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Tag = "67"
        Me.GroupBox6.Text = "Shape"
        '
        'cmdShapeLineStyle
        '
        Me.cmdShapeLineStyle.AutoSelect = False
        Me.cmdShapeLineStyle.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdShapeLineStyle.ButtonText = Nothing
        Me.cmdShapeLineStyle.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdShapeLineStyle.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdShapeLineStyle.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdShapeLineStyle.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdShapeLineStyle.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdShapeLineStyle.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdShapeLineStyle.ImageIndex = -1
        Me.cmdShapeLineStyle.ImageIndexMouseDown = -1
        Me.cmdShapeLineStyle.ImageIndexMouseOver = -1
        Me.cmdShapeLineStyle.ImageList = Nothing
        Me.cmdShapeLineStyle.LineStyle = RallaLin.enumLineStyle.Solid
        Me.cmdShapeLineStyle.Location = New System.Drawing.Point(123, 44)
        Me.cmdShapeLineStyle.Name = "cmdShapeLineStyle"
        Me.cmdShapeLineStyle.Selected = False
        Me.cmdShapeLineStyle.Size = New System.Drawing.Size(34, 22)
        Me.cmdShapeLineStyle.TabIndex = 47
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(35, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 46
        Me.Label5.Tag = "69"
        Me.Label5.Text = "Line Style"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(35, 78)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 44
        Me.Label10.Tag = "66"
        Me.Label10.Text = "Color"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(35, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 13)
        Me.Label8.TabIndex = 43
        Me.Label8.Tag = "68"
        Me.Label8.Text = "Line Width"
        '
        'cmdShapeColor
        '
        Me.cmdShapeColor.AutoSelect = False
        Me.cmdShapeColor.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdShapeColor.ButtonText = Nothing
        Me.cmdShapeColor.Color = System.Drawing.Color.Empty
        Me.cmdShapeColor.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdShapeColor.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdShapeColor.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdShapeColor.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdShapeColor.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdShapeColor.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdShapeColor.ImageIndex = -1
        Me.cmdShapeColor.ImageIndexMouseDown = -1
        Me.cmdShapeColor.ImageIndexMouseOver = -1
        Me.cmdShapeColor.ImageList = Nothing
        Me.cmdShapeColor.Location = New System.Drawing.Point(123, 73)
        Me.cmdShapeColor.Name = "cmdShapeColor"
        Me.cmdShapeColor.Selected = False
        Me.cmdShapeColor.Size = New System.Drawing.Size(34, 22)
        Me.cmdShapeColor.TabIndex = 1
        '
        'cmdShapeLineWidth
        '
        Me.cmdShapeLineWidth.AutoSelect = False
        Me.cmdShapeLineWidth.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdShapeLineWidth.ButtonText = Nothing
        Me.cmdShapeLineWidth.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdShapeLineWidth.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdShapeLineWidth.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdShapeLineWidth.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdShapeLineWidth.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdShapeLineWidth.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdShapeLineWidth.ImageIndex = -1
        Me.cmdShapeLineWidth.ImageIndexMouseDown = -1
        Me.cmdShapeLineWidth.ImageIndexMouseOver = -1
        Me.cmdShapeLineWidth.ImageList = Nothing
        Me.cmdShapeLineWidth.LineWidth = 0
        Me.cmdShapeLineWidth.Location = New System.Drawing.Point(123, 16)
        Me.cmdShapeLineWidth.Name = "cmdShapeLineWidth"
        Me.cmdShapeLineWidth.Selected = False
        Me.cmdShapeLineWidth.Size = New System.Drawing.Size(34, 22)
        Me.cmdShapeLineWidth.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.cmbTextSize)
        Me.GroupBox5.Controls.Add(Me.cmbTextFont)
        Me.GroupBox5.Controls.Add(Me.chkTextUnderline)
        Me.GroupBox5.Controls.Add(Me.chkTextItalic)
        Me.GroupBox5.Controls.Add(Me.chkTextBold)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.cmdTextColor)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(592, 80)
        Me.GroupBox5.TabIndex = 55
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Tag = "64"
        Me.GroupBox5.Text = "Text"
        '
        'cmbTextSize
        '
        Me.cmbTextSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTextSize.FormattingEnabled = True
        Me.cmbTextSize.Location = New System.Drawing.Point(250, 19)
        Me.cmbTextSize.Name = "cmbTextSize"
        Me.cmbTextSize.Size = New System.Drawing.Size(64, 21)
        Me.cmbTextSize.TabIndex = 49
        '
        'cmbTextFont
        '
        Me.cmbTextFont.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cmbTextFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTextFont.DropDownWidth = 200
        Me.cmbTextFont.FormattingEnabled = True
        Me.cmbTextFont.Location = New System.Drawing.Point(123, 19)
        Me.cmbTextFont.Name = "cmbTextFont"
        Me.cmbTextFont.Size = New System.Drawing.Size(121, 21)
        Me.cmbTextFont.TabIndex = 48
        '
        'chkTextUnderline
        '
        Me.chkTextUnderline.AutoSelect = True
        Me.chkTextUnderline.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.chkTextUnderline.ButtonText = "U"
        Me.chkTextUnderline.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkTextUnderline.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkTextUnderline.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.chkTextUnderline.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkTextUnderline.ColorSelectedBack = System.Drawing.Color.Orange
        Me.chkTextUnderline.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTextUnderline.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkTextUnderline.ImageIndex = -1
        Me.chkTextUnderline.ImageIndexMouseDown = -1
        Me.chkTextUnderline.ImageIndexMouseOver = -1
        Me.chkTextUnderline.ImageList = Nothing
        Me.chkTextUnderline.Location = New System.Drawing.Point(367, 18)
        Me.chkTextUnderline.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.chkTextUnderline.Name = "chkTextUnderline"
        Me.chkTextUnderline.Selected = False
        Me.chkTextUnderline.Size = New System.Drawing.Size(22, 22)
        Me.chkTextUnderline.TabIndex = 47
        Me.chkTextUnderline.Tag = "72"
        '
        'chkTextItalic
        '
        Me.chkTextItalic.AutoSelect = True
        Me.chkTextItalic.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.chkTextItalic.ButtonText = "I"
        Me.chkTextItalic.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkTextItalic.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkTextItalic.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.chkTextItalic.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkTextItalic.ColorSelectedBack = System.Drawing.Color.Orange
        Me.chkTextItalic.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTextItalic.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkTextItalic.ImageIndex = -1
        Me.chkTextItalic.ImageIndexMouseDown = -1
        Me.chkTextItalic.ImageIndexMouseOver = -1
        Me.chkTextItalic.ImageList = Nothing
        Me.chkTextItalic.Location = New System.Drawing.Point(344, 18)
        Me.chkTextItalic.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.chkTextItalic.Name = "chkTextItalic"
        Me.chkTextItalic.Selected = False
        Me.chkTextItalic.Size = New System.Drawing.Size(22, 22)
        Me.chkTextItalic.TabIndex = 46
        Me.chkTextItalic.Tag = "71"
        '
        'chkTextBold
        '
        Me.chkTextBold.AutoSelect = True
        Me.chkTextBold.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.chkTextBold.ButtonText = "B"
        Me.chkTextBold.CausesValidation = False
        Me.chkTextBold.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkTextBold.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkTextBold.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.chkTextBold.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkTextBold.ColorSelectedBack = System.Drawing.Color.Orange
        Me.chkTextBold.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkTextBold.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkTextBold.ImageIndex = -1
        Me.chkTextBold.ImageIndexMouseDown = -1
        Me.chkTextBold.ImageIndexMouseOver = -1
        Me.chkTextBold.ImageList = Nothing
        Me.chkTextBold.Location = New System.Drawing.Point(321, 18)
        Me.chkTextBold.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.chkTextBold.Name = "chkTextBold"
        Me.chkTextBold.Selected = False
        Me.chkTextBold.Size = New System.Drawing.Size(22, 22)
        Me.chkTextBold.TabIndex = 45
        Me.chkTextBold.Tag = "70"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(35, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 42
        Me.Label7.Tag = "66"
        Me.Label7.Text = "Color"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(35, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 41
        Me.Label6.Tag = "65"
        Me.Label6.Text = "Font"
        '
        'cmdTextColor
        '
        Me.cmdTextColor.AutoSelect = False
        Me.cmdTextColor.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdTextColor.ButtonText = Nothing
        Me.cmdTextColor.Color = System.Drawing.Color.Empty
        Me.cmdTextColor.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdTextColor.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdTextColor.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdTextColor.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdTextColor.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdTextColor.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdTextColor.ImageIndex = -1
        Me.cmdTextColor.ImageIndexMouseDown = -1
        Me.cmdTextColor.ImageIndexMouseOver = -1
        Me.cmdTextColor.ImageList = Nothing
        Me.cmdTextColor.Location = New System.Drawing.Point(123, 46)
        Me.cmdTextColor.Name = "cmdTextColor"
        Me.cmdTextColor.Selected = False
        Me.cmdTextColor.Size = New System.Drawing.Size(34, 22)
        Me.cmdTextColor.TabIndex = 0
        '
        'tabMagnifier
        '
        Me.tabMagnifier.Controls.Add(Me.cmbMagnifierStyle)
        Me.tabMagnifier.Controls.Add(Me.Label20)
        Me.tabMagnifier.Controls.Add(Me.numMagnifierZoomFactor)
        Me.tabMagnifier.Controls.Add(Me.Label19)
        Me.tabMagnifier.Controls.Add(Me.Label17)
        Me.tabMagnifier.Controls.Add(Me.numMagnifierSize)
        Me.tabMagnifier.Controls.Add(Me.Label18)
        Me.tabMagnifier.Controls.Add(Me.uctlMagnifierShortcut)
        Me.tabMagnifier.Controls.Add(Me.Label16)
        Me.tabMagnifier.ImageIndex = 11
        Me.tabMagnifier.Location = New System.Drawing.Point(4, 23)
        Me.tabMagnifier.Name = "tabMagnifier"
        Me.tabMagnifier.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMagnifier.Size = New System.Drawing.Size(604, 310)
        Me.tabMagnifier.TabIndex = 5
        Me.tabMagnifier.Tag = "180"
        Me.tabMagnifier.Text = "Screen magnifier"
        Me.tabMagnifier.UseVisualStyleBackColor = True
        '
        'cmbMagnifierStyle
        '
        Me.cmbMagnifierStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMagnifierStyle.FormattingEnabled = True
        Me.cmbMagnifierStyle.Location = New System.Drawing.Point(152, 51)
        Me.cmbMagnifierStyle.Name = "cmbMagnifierStyle"
        Me.cmbMagnifierStyle.Size = New System.Drawing.Size(131, 21)
        Me.cmbMagnifierStyle.TabIndex = 60
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(23, 54)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(30, 13)
        Me.Label20.TabIndex = 59
        Me.Label20.Tag = "224"
        Me.Label20.Text = "Style"
        '
        'numMagnifierZoomFactor
        '
        Me.numMagnifierZoomFactor.Location = New System.Drawing.Point(152, 121)
        Me.numMagnifierZoomFactor.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numMagnifierZoomFactor.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numMagnifierZoomFactor.Name = "numMagnifierZoomFactor"
        Me.numMagnifierZoomFactor.Size = New System.Drawing.Size(64, 20)
        Me.numMagnifierZoomFactor.TabIndex = 58
        Me.numMagnifierZoomFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numMagnifierZoomFactor.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(23, 123)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 13)
        Me.Label19.TabIndex = 57
        Me.Label19.Tag = "216"
        Me.Label19.Text = "Zoom factor"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(222, 88)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 13)
        Me.Label17.TabIndex = 56
        Me.Label17.Tag = "207"
        Me.Label17.Text = "Pixel"
        '
        'numMagnifierSize
        '
        Me.numMagnifierSize.Location = New System.Drawing.Point(152, 86)
        Me.numMagnifierSize.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numMagnifierSize.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.numMagnifierSize.Name = "numMagnifierSize"
        Me.numMagnifierSize.Size = New System.Drawing.Size(64, 20)
        Me.numMagnifierSize.TabIndex = 55
        Me.numMagnifierSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numMagnifierSize.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(23, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(27, 13)
        Me.Label18.TabIndex = 54
        Me.Label18.Tag = "201"
        Me.Label18.Text = "Size"
        '
        'uctlMagnifierShortcut
        '
        Me.uctlMagnifierShortcut.Location = New System.Drawing.Point(152, 19)
        Me.uctlMagnifierShortcut.Name = "uctlMagnifierShortcut"
        Me.uctlMagnifierShortcut.Shortcut = Nothing
        Me.uctlMagnifierShortcut.Size = New System.Drawing.Size(217, 23)
        Me.uctlMagnifierShortcut.TabIndex = 52
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(23, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(47, 13)
        Me.Label16.TabIndex = 51
        Me.Label16.Tag = "60"
        Me.Label16.Text = "Shortcut"
        '
        'tabUpdate
        '
        Me.tabUpdate.Controls.Add(Me.GroupBox1)
        Me.tabUpdate.Controls.Add(Me.chkCheckForUpdates)
        Me.tabUpdate.ImageKey = "globe.ico"
        Me.tabUpdate.Location = New System.Drawing.Point(4, 23)
        Me.tabUpdate.Name = "tabUpdate"
        Me.tabUpdate.Padding = New System.Windows.Forms.Padding(3)
        Me.tabUpdate.Size = New System.Drawing.Size(604, 310)
        Me.tabUpdate.TabIndex = 4
        Me.tabUpdate.Tag = "56"
        Me.tabUpdate.Text = "Update"
        Me.tabUpdate.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.chkUpdateProxyAuthentication)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.txtUpdateProxyUserName)
        Me.GroupBox1.Controls.Add(Me.numUpdateProxyPort)
        Me.GroupBox1.Controls.Add(Me.txtUpdateProxyPassword)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtUpdateProxyAddress)
        Me.GroupBox1.Controls.Add(Me.chkUpdateUseProxy)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(566, 158)
        Me.GroupBox1.TabIndex = 55
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "74"
        Me.GroupBox1.Text = "Proxy Server"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(36, 103)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(29, 13)
        Me.Label21.TabIndex = 37
        Me.Label21.Tag = "156"
        Me.Label21.Text = "User"
        '
        'chkUpdateProxyAuthentication
        '
        Me.chkUpdateProxyAuthentication.AutoSize = True
        Me.chkUpdateProxyAuthentication.Location = New System.Drawing.Point(16, 74)
        Me.chkUpdateProxyAuthentication.Name = "chkUpdateProxyAuthentication"
        Me.chkUpdateProxyAuthentication.Size = New System.Drawing.Size(94, 17)
        Me.chkUpdateProxyAuthentication.TabIndex = 1
        Me.chkUpdateProxyAuthentication.Tag = "238"
        Me.chkUpdateProxyAuthentication.Text = "Authentication"
        Me.chkUpdateProxyAuthentication.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(36, 128)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(53, 13)
        Me.Label22.TabIndex = 38
        Me.Label22.Tag = "135"
        Me.Label22.Text = "Password"
        '
        'txtUpdateProxyUserName
        '
        Me.txtUpdateProxyUserName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUpdateProxyUserName.Enabled = False
        Me.txtUpdateProxyUserName.Location = New System.Drawing.Point(113, 100)
        Me.txtUpdateProxyUserName.Name = "txtUpdateProxyUserName"
        Me.txtUpdateProxyUserName.Size = New System.Drawing.Size(141, 20)
        Me.txtUpdateProxyUserName.TabIndex = 2
        '
        'numUpdateProxyPort
        '
        Me.numUpdateProxyPort.Enabled = False
        Me.numUpdateProxyPort.Location = New System.Drawing.Point(302, 40)
        Me.numUpdateProxyPort.Maximum = New Decimal(New Integer() {34464, 0, 0, 0})
        Me.numUpdateProxyPort.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numUpdateProxyPort.Name = "numUpdateProxyPort"
        Me.numUpdateProxyPort.Size = New System.Drawing.Size(61, 20)
        Me.numUpdateProxyPort.TabIndex = 5
        Me.numUpdateProxyPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numUpdateProxyPort.Value = New Decimal(New Integer() {8080, 0, 0, 0})
        '
        'txtUpdateProxyPassword
        '
        Me.txtUpdateProxyPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUpdateProxyPassword.Enabled = False
        Me.txtUpdateProxyPassword.Font = New System.Drawing.Font("Wingdings", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.txtUpdateProxyPassword.Location = New System.Drawing.Point(113, 126)
        Me.txtUpdateProxyPassword.Name = "txtUpdateProxyPassword"
        Me.txtUpdateProxyPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(61548)
        Me.txtUpdateProxyPassword.Size = New System.Drawing.Size(141, 20)
        Me.txtUpdateProxyPassword.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(270, 43)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Tag = "77"
        Me.Label9.Text = "Port"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(36, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Tag = "76"
        Me.Label3.Text = "Address"
        '
        'txtUpdateProxyAddress
        '
        Me.txtUpdateProxyAddress.Enabled = False
        Me.txtUpdateProxyAddress.Location = New System.Drawing.Point(113, 40)
        Me.txtUpdateProxyAddress.MaxLength = 60
        Me.txtUpdateProxyAddress.Name = "txtUpdateProxyAddress"
        Me.txtUpdateProxyAddress.Size = New System.Drawing.Size(141, 20)
        Me.txtUpdateProxyAddress.TabIndex = 1
        '
        'chkUpdateUseProxy
        '
        Me.chkUpdateUseProxy.AutoSize = True
        Me.chkUpdateUseProxy.Location = New System.Drawing.Point(16, 19)
        Me.chkUpdateUseProxy.Name = "chkUpdateUseProxy"
        Me.chkUpdateUseProxy.Size = New System.Drawing.Size(108, 17)
        Me.chkUpdateUseProxy.TabIndex = 0
        Me.chkUpdateUseProxy.Tag = "75"
        Me.chkUpdateUseProxy.Text = "Use Proxy Server"
        Me.chkUpdateUseProxy.UseVisualStyleBackColor = True
        '
        'cmnuServerEdit
        '
        Me.cmnuServerEdit.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdServerCEditNew, Me.cmdServerCEditOpen, Me.cmdServerCEditDelete})
        Me.cmnuServerEdit.Name = "cmnuServer"
        Me.cmnuServerEdit.Size = New System.Drawing.Size(117, 70)
        '
        'cmdServerCEditNew
        '
        Me.cmdServerCEditNew.Image = My.Resources.Resources.new_blue
        Me.cmdServerCEditNew.Name = "cmdServerCEditNew"
        Me.cmdServerCEditNew.Size = New System.Drawing.Size(116, 22)
        Me.cmdServerCEditNew.Tag = "172"
        Me.cmdServerCEditNew.Text = "New"
        '
        'cmdServerCEditOpen
        '
        Me.cmdServerCEditOpen.Image = My.Resources.Resources.folder_blue
        Me.cmdServerCEditOpen.Name = "cmdServerCEditOpen"
        Me.cmdServerCEditOpen.Size = New System.Drawing.Size(116, 22)
        Me.cmdServerCEditOpen.Tag = "173"
        Me.cmdServerCEditOpen.Text = "Open"
        '
        'cmdServerCEditDelete
        '
        Me.cmdServerCEditDelete.Image = My.Resources.Resources.delete_blue
        Me.cmdServerCEditDelete.Name = "cmdServerCEditDelete"
        Me.cmdServerCEditDelete.Size = New System.Drawing.Size(116, 22)
        Me.cmdServerCEditDelete.Tag = "174"
        Me.cmdServerCEditDelete.Text = "Delete"
        '
        'cmnuServerNew
        '
        Me.cmnuServerNew.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdServerCNewNew})
        Me.cmnuServerNew.Name = "cmnuServer"
        Me.cmnuServerNew.Size = New System.Drawing.Size(107, 26)
        '
        'cmdServerCNewNew
        '
        Me.cmdServerCNewNew.Image = My.Resources.Resources.new_blue
        Me.cmdServerCNewNew.Name = "cmdServerCNewNew"
        Me.cmdServerCNewNew.Size = New System.Drawing.Size(106, 22)
        Me.cmdServerCNewNew.Tag = "172"
        Me.cmdServerCNewNew.Text = "New"
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSave.ImageKey = "save.ico"
        Me.cmdSave.ImageList = Me.ImageList16
        Me.cmdSave.Location = New System.Drawing.Point(396, 348)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(104, 26)
        Me.cmdSave.TabIndex = 7
        Me.cmdSave.Tag = "63"
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmnuCommandEdit
        '
        Me.cmnuCommandEdit.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdCommandCEditNew, Me.cmdCommandCEditOpen, Me.cmdCommandCEditDelete})
        Me.cmnuCommandEdit.Name = "cmnuServer"
        Me.cmnuCommandEdit.Size = New System.Drawing.Size(117, 70)
        '
        'cmdCommandCEditNew
        '
        Me.cmdCommandCEditNew.Image = My.Resources.Resources.new_blue
        Me.cmdCommandCEditNew.Name = "cmdCommandCEditNew"
        Me.cmdCommandCEditNew.Size = New System.Drawing.Size(116, 22)
        Me.cmdCommandCEditNew.Tag = "235"
        Me.cmdCommandCEditNew.Text = "New"
        '
        'cmdCommandCEditOpen
        '
        Me.cmdCommandCEditOpen.Image = My.Resources.Resources.folder_blue
        Me.cmdCommandCEditOpen.Name = "cmdCommandCEditOpen"
        Me.cmdCommandCEditOpen.Size = New System.Drawing.Size(116, 22)
        Me.cmdCommandCEditOpen.Tag = "173"
        Me.cmdCommandCEditOpen.Text = "Open"
        '
        'cmdCommandCEditDelete
        '
        Me.cmdCommandCEditDelete.Image = My.Resources.Resources.delete_blue
        Me.cmdCommandCEditDelete.Name = "cmdCommandCEditDelete"
        Me.cmdCommandCEditDelete.Size = New System.Drawing.Size(116, 22)
        Me.cmdCommandCEditDelete.Tag = "174"
        Me.cmdCommandCEditDelete.Text = "Delete"
        '
        'cmnuCommandNew
        '
        Me.cmnuCommandNew.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdCommandCNewNew})
        Me.cmnuCommandNew.Name = "cmnuServer"
        Me.cmnuCommandNew.Size = New System.Drawing.Size(107, 26)
        '
        'cmdCommandCNewNew
        '
        Me.cmdCommandCNewNew.Image = My.Resources.Resources.new_blue
        Me.cmdCommandCNewNew.Name = "cmdCommandCNewNew"
        Me.cmdCommandCNewNew.Size = New System.Drawing.Size(106, 22)
        Me.cmdCommandCNewNew.Tag = "235"
        Me.cmdCommandCNewNew.Text = "New"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label23)
        Me.GroupBox11.Controls.Add(Me.cmdInvertedHighlightColor)
        Me.GroupBox11.Location = New System.Drawing.Point(304, 206)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(294, 54)
        Me.GroupBox11.TabIndex = 60
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Tag = "281"
        Me.GroupBox11.Text = "Inverted highlight area"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(35, 24)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(31, 13)
        Me.Label23.TabIndex = 44
        Me.Label23.Tag = "66"
        Me.Label23.Text = "Color"
        '
        'cmdInvertedHighlightColor
        '
        Me.cmdInvertedHighlightColor.AutoSelect = False
        Me.cmdInvertedHighlightColor.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdInvertedHighlightColor.ButtonText = Nothing
        Me.cmdInvertedHighlightColor.Color = System.Drawing.Color.Empty
        Me.cmdInvertedHighlightColor.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdInvertedHighlightColor.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdInvertedHighlightColor.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdInvertedHighlightColor.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdInvertedHighlightColor.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdInvertedHighlightColor.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdInvertedHighlightColor.ImageIndex = -1
        Me.cmdInvertedHighlightColor.ImageIndexMouseDown = -1
        Me.cmdInvertedHighlightColor.ImageIndexMouseOver = -1
        Me.cmdInvertedHighlightColor.ImageList = Nothing
        Me.cmdInvertedHighlightColor.Location = New System.Drawing.Point(123, 19)
        Me.cmdInvertedHighlightColor.Name = "cmdInvertedHighlightColor"
        Me.cmdInvertedHighlightColor.Selected = False
        Me.cmdInvertedHighlightColor.Size = New System.Drawing.Size(34, 22)
        Me.cmdInvertedHighlightColor.TabIndex = 1
        '
        'frmSettings
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(622, 386)
        Me.Controls.Add(Me.tabSettings)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettings"
        Me.Tag = "57"
        Me.Text = "Settings"
        Me.tabSettings.ResumeLayout(False)
        Me.tabPageGeneral.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDelayedScreenshotDelayTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabServer.ResumeLayout(False)
        Me.tabServer.PerformLayout()
        CType(Me.gridServer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCustomCommands.ResumeLayout(False)
        CType(Me.gridCustomCommands, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDefaultValues.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.tabMagnifier.ResumeLayout(False)
        Me.tabMagnifier.PerformLayout()
        CType(Me.numMagnifierZoomFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMagnifierSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabUpdate.ResumeLayout(False)
        Me.tabUpdate.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.numUpdateProxyPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmnuServerEdit.ResumeLayout(False)
        Me.cmnuServerNew.ResumeLayout(False)
        Me.cmnuCommandEdit.ResumeLayout(False)
        Me.cmnuCommandNew.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
