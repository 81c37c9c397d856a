<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStart
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If

            If Not IsNothing(mfrmMain) Then
                mfrmMain.Dispose()
                mfrmMain = Nothing
            End If

            If Not IsNothing(mfrmAreaSelection) Then
                mfrmAreaSelection.Dispose()
                mfrmAreaSelection = Nothing
            End If

            If Not IsNothing(mobjHotkey) Then
                mobjHotkey.Dispose()
                mobjHotkey = Nothing
            End If

            If Not IsNothing(mhtCustomCommandMenuItems) Then
                Dim objCustomCommandMenuItem As ToolStripMenuItem

                For Each objCustomCommandMenuItem In mhtCustomCommandMenuItems.Keys
                    mnuNotifyMenu.Items.Remove(objCustomCommandMenuItem)
                    RemoveHandler objCustomCommandMenuItem.Click, AddressOf CustomCommand_Click
                Next
                mhtCustomCommandMenuItems.Clear()
                mhtCustomCommandMenuItems = Nothing
            End If


        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStart))
        Me.tmrHideTimer = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.mnuNotifyMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmdNotifyMenuScreenshot = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdNotifyMenuAreaScreenshot = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdNotifyMenuDelayedScreenshot = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.cmdNotifyMenuShow = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.cmdNotifyMenuMagnifier = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.cmdNotifyMenuOptons = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdNotifyMenuSettings = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdNotifyMenuCheckForUpdates = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdNotifyMenuInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.cmdSubmitBug = New System.Windows.Forms.ToolStripMenuItem
        Me.NotifyCommandSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.cmdNotifyMenuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.tmrCheckUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.ImageList16 = New System.Windows.Forms.ImageList(Me.components)
        Me.tmrSendAnim = New System.Windows.Forms.Timer(Me.components)
        Me.tmrStart = New System.Windows.Forms.Timer(Me.components)
        Me.tmrDelayedScreenshot = New System.Windows.Forms.Timer(Me.components)
        Me.ImageListTime = New System.Windows.Forms.ImageList(Me.components)
        Me.cmdNotifyMenuDonate = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuNotifyMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'tmrHideTimer
        '
        Me.tmrHideTimer.Interval = 50
        '
        'NotifyIcon
        '
        Me.NotifyIcon.ContextMenuStrip = Me.mnuNotifyMenu
        Me.NotifyIcon.Icon = CType(resources.GetObject("NotifyIcon.Icon"), System.Drawing.Icon)
        Me.NotifyIcon.Text = "RallaLin"
        '
        'mnuNotifyMenu
        '
        Me.mnuNotifyMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdNotifyMenuScreenshot, Me.cmdNotifyMenuAreaScreenshot, Me.cmdNotifyMenuDelayedScreenshot, Me.ToolStripSeparator4, Me.cmdNotifyMenuShow, Me.ToolStripSeparator5, Me.cmdNotifyMenuMagnifier, Me.ToolStripSeparator3, Me.cmdNotifyMenuOptons, Me.NotifyCommandSeparator, Me.ToolStripSeparator2, Me.cmdNotifyMenuExit})
        Me.mnuNotifyMenu.Name = "ContextMenuStrip1"
        Me.mnuNotifyMenu.Size = New System.Drawing.Size(185, 210)
        '
        'cmdNotifyMenuScreenshot
        '
        Me.cmdNotifyMenuScreenshot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmdNotifyMenuScreenshot.Image = My.Resources.Resources.photo
        Me.cmdNotifyMenuScreenshot.Name = "cmdNotifyMenuScreenshot"
        Me.cmdNotifyMenuScreenshot.Size = New System.Drawing.Size(184, 22)
        Me.cmdNotifyMenuScreenshot.Tag = "108"
        Me.cmdNotifyMenuScreenshot.Text = "Capture Screen"
        '
        'cmdNotifyMenuAreaScreenshot
        '
        Me.cmdNotifyMenuAreaScreenshot.Image = My.Resources.Resources.photo_2
        Me.cmdNotifyMenuAreaScreenshot.Name = "cmdNotifyMenuAreaScreenshot"
        Me.cmdNotifyMenuAreaScreenshot.Size = New System.Drawing.Size(184, 22)
        Me.cmdNotifyMenuAreaScreenshot.Tag = "109"
        Me.cmdNotifyMenuAreaScreenshot.Text = "Capture Area"
        '
        'cmdNotifyMenuDelayedScreenshot
        '
        Me.cmdNotifyMenuDelayedScreenshot.Image = My.Resources.Resources.photo_time
        Me.cmdNotifyMenuDelayedScreenshot.Name = "cmdNotifyMenuDelayedScreenshot"
        Me.cmdNotifyMenuDelayedScreenshot.Size = New System.Drawing.Size(184, 22)
        Me.cmdNotifyMenuDelayedScreenshot.Tag = "192"
        Me.cmdNotifyMenuDelayedScreenshot.Text = "Dalayed Capture"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(181, 6)
        '
        'cmdNotifyMenuShow
        '
        Me.cmdNotifyMenuShow.Image = My.Resources.Resources.form
        Me.cmdNotifyMenuShow.Name = "cmdNotifyMenuShow"
        Me.cmdNotifyMenuShow.Size = New System.Drawing.Size(184, 22)
        Me.cmdNotifyMenuShow.Tag = "110"
        Me.cmdNotifyMenuShow.Text = "Show"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(181, 6)
        '
        'cmdNotifyMenuMagnifier
        '
        Me.cmdNotifyMenuMagnifier.Image = My.Resources.Resources.zoom
        Me.cmdNotifyMenuMagnifier.Name = "cmdNotifyMenuMagnifier"
        Me.cmdNotifyMenuMagnifier.Size = New System.Drawing.Size(184, 22)
        Me.cmdNotifyMenuMagnifier.Tag = "180"
        Me.cmdNotifyMenuMagnifier.Text = "Screen magnifier"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(181, 6)
        '
        'cmdNotifyMenuOptons
        '
        Me.cmdNotifyMenuOptons.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdNotifyMenuSettings, Me.cmdNotifyMenuCheckForUpdates, Me.cmdNotifyMenuInfo, Me.ToolStripSeparator1, Me.cmdNotifyMenuDonate, Me.ToolStripSeparator6, Me.cmdSubmitBug})
        Me.cmdNotifyMenuOptons.Name = "cmdNotifyMenuOptons"
        Me.cmdNotifyMenuOptons.Size = New System.Drawing.Size(184, 22)
        Me.cmdNotifyMenuOptons.Tag = "111"
        Me.cmdNotifyMenuOptons.Text = "Options"
        '
        'cmdNotifyMenuSettings
        '
        Me.cmdNotifyMenuSettings.Image = My.Resources.Resources.settings
        Me.cmdNotifyMenuSettings.Name = "cmdNotifyMenuSettings"
        Me.cmdNotifyMenuSettings.Size = New System.Drawing.Size(222, 22)
        Me.cmdNotifyMenuSettings.Tag = "113"
        Me.cmdNotifyMenuSettings.Text = "Settings..."
        '
        'cmdNotifyMenuCheckForUpdates
        '
        Me.cmdNotifyMenuCheckForUpdates.Image = My.Resources.Resources.globe
        Me.cmdNotifyMenuCheckForUpdates.Name = "cmdNotifyMenuCheckForUpdates"
        Me.cmdNotifyMenuCheckForUpdates.Size = New System.Drawing.Size(222, 22)
        Me.cmdNotifyMenuCheckForUpdates.Tag = "114"
        Me.cmdNotifyMenuCheckForUpdates.Text = "Check for Updates..."
        '
        'cmdNotifyMenuInfo
        '
        Me.cmdNotifyMenuInfo.Image = My.Resources.Resources.info
        Me.cmdNotifyMenuInfo.Name = "cmdNotifyMenuInfo"
        Me.cmdNotifyMenuInfo.Size = New System.Drawing.Size(222, 22)
        Me.cmdNotifyMenuInfo.Tag = "115"
        Me.cmdNotifyMenuInfo.Text = "Info..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(219, 6)
        '
        'cmdSubmitBug
        '
        Me.cmdSubmitBug.Image = My.Resources.Resources.mail_blue
        Me.cmdSubmitBug.Name = "cmdSubmitBug"
        Me.cmdSubmitBug.Size = New System.Drawing.Size(222, 22)
        Me.cmdSubmitBug.Tag = "116"
        Me.cmdSubmitBug.Text = "Report a Bug in RallaLin"
        '
        'NotifyCommandSeparator
        '
        Me.NotifyCommandSeparator.Name = "NotifyCommandSeparator"
        Me.NotifyCommandSeparator.Size = New System.Drawing.Size(181, 6)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(181, 6)
        '
        'cmdNotifyMenuExit
        '
        Me.cmdNotifyMenuExit.Name = "cmdNotifyMenuExit"
        Me.cmdNotifyMenuExit.Size = New System.Drawing.Size(184, 22)
        Me.cmdNotifyMenuExit.Tag = "112"
        Me.cmdNotifyMenuExit.Text = "Exit"
        '
        'tmrCheckUpdate
        '
        Me.tmrCheckUpdate.Interval = 3600000
        '
        'ImageList16
        '
        Me.ImageList16.ImageStream = CType(resources.GetObject("ImageList16.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList16.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList16.Images.SetKeyName(0, "user.ico")
        Me.ImageList16.Images.SetKeyName(1, "bug_small_gray_border.ico")
        Me.ImageList16.Images.SetKeyName(2, "bug_small_gray_border_2.ico")
        Me.ImageList16.Images.SetKeyName(3, "bug_send_1.ico")
        Me.ImageList16.Images.SetKeyName(4, "bug_send_2.ico")
        Me.ImageList16.Images.SetKeyName(5, "bug_send_3.ico")
        Me.ImageList16.Images.SetKeyName(6, "bug_send_4.ico")
        '
        'tmrSendAnim
        '
        Me.tmrSendAnim.Interval = 200
        '
        'tmrStart
        '
        Me.tmrStart.Interval = 1000
        '
        'tmrDelayedScreenshot
        '
        Me.tmrDelayedScreenshot.Interval = 50
        '
        'ImageListTime
        '
        Me.ImageListTime.ImageStream = CType(resources.GetObject("ImageListTime.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListTime.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListTime.Images.SetKeyName(0, "bug_clock_1.ico")
        Me.ImageListTime.Images.SetKeyName(1, "bug_clock_2.ico")
        Me.ImageListTime.Images.SetKeyName(2, "bug_clock_3.ico")
        Me.ImageListTime.Images.SetKeyName(3, "bug_clock_4.ico")
        Me.ImageListTime.Images.SetKeyName(4, "bug_clock_5.ico")
        Me.ImageListTime.Images.SetKeyName(5, "bug_clock_6.ico")
        Me.ImageListTime.Images.SetKeyName(6, "bug_clock_7.ico")
        Me.ImageListTime.Images.SetKeyName(7, "bug_clock_8.ico")
        Me.ImageListTime.Images.SetKeyName(8, "bug_clock_9.ico")
        Me.ImageListTime.Images.SetKeyName(9, "bug_clock_10.ico")
        Me.ImageListTime.Images.SetKeyName(10, "bug_clock_11.ico")
        Me.ImageListTime.Images.SetKeyName(11, "bug_clock_12.ico")
        '
        'cmdNotifyMenuDonate
        '
        Me.cmdNotifyMenuDonate.Image = My.Resources.Resources.smile_1
        Me.cmdNotifyMenuDonate.Name = "cmdNotifyMenuDonate"
        Me.cmdNotifyMenuDonate.Size = New System.Drawing.Size(222, 22)
        Me.cmdNotifyMenuDonate.Tag = "242"
        Me.cmdNotifyMenuDonate.Text = "Donate..."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(219, 6)
        '
        'frmStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(573, 383)
        Me.ControlBox = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmStart"
        Me.Opacity = 0
        Me.ShowInTaskbar = False
        Me.mnuNotifyMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tmrHideTimer As System.Windows.Forms.Timer
    Friend WithEvents NotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents mnuNotifyMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmdNotifyMenuScreenshot As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdNotifyMenuShow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdNotifyMenuOptons As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdNotifyMenuSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdNotifyMenuCheckForUpdates As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdNotifyMenuInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotifyCommandSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdNotifyMenuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrCheckUpdate As System.Windows.Forms.Timer
    Friend WithEvents cmdNotifyMenuAreaScreenshot As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdSubmitBug As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImageList16 As System.Windows.Forms.ImageList
    Friend WithEvents tmrSendAnim As System.Windows.Forms.Timer
    Friend WithEvents tmrStart As System.Windows.Forms.Timer
    Friend WithEvents cmdNotifyMenuDelayedScreenshot As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tmrDelayedScreenshot As System.Windows.Forms.Timer
    Friend WithEvents ImageListTime As System.Windows.Forms.ImageList
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdNotifyMenuMagnifier As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdNotifyMenuDonate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator

End Class
