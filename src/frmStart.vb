' Runs as a hidden start-up form that owns the tray icon, its context menu and the global and
' in-app hotkeys, and that routes them to three child forms: the main editor, the area selection
' overlay and the magnifier. On load, settings are read first, then the hotkey object is built,
' then InitSettings registers the shortcuts and custom commands; the child forms are created only
' after that. Screenshots, area selection and delayed captures all pass through shared state here:
' the sending flag, the remembered visibility of the main form and the delayed-capture start and
' finish times. The tray icon doubles as a status display, cycling animation frames while sending
' and clock frames during a delayed capture.
Imports System.Threading

Public Class frmStart

#Region "Declarations"

    'cache for icons in notify area
    Private Enum enumIconType
        ''' <summary>
        ''' Each value keys one cached tray icon built in InitNotifyIcons; the value itself is not
        ''' an image-list index.
        ''' </summary>
        RedBug = 1
        BugSendAnim_1 = 2
        BugSendAnim_2 = 3
        BugSendAnim_3 = 4
        BugSendAnim_4 = 5
        BugSendAnim_5 = 6
    End Enum

    ''' <summary>
    ''' The three child forms are created in frmStart_Load and stay alive until CloseForms
    ''' force-closes them, so their events are handled here for the whole session.
    ''' </summary>
    Private WithEvents mfrmMain As frmMain
    Private WithEvents mfrmAreaSelection As frmAreaSelection
    Private WithEvents mfrmMagnifier As frmMagnifier
    Private WithEvents mobjHotkey As clsHotkey

    ''' <summary>
    ''' Maps each custom-command menu item to its clsCustomCommand, so CustomCommand_Click can find
    ''' the command from the sender and InitSettings can remove the previous items and their
    ''' hotkeys.
    ''' </summary>
    Private mhtCustomCommandMenuItems As Hashtable

    ''' <summary>
    ''' True between the main form's BeginSending and EndSending events; hotkeys and left clicks on
    ''' the tray icon are ignored while it is set.
    ''' </summary>
    Private mblnSending As Boolean
    Private mobjNotifyIcons As Dictionary(Of enumIconType, Icon)
    Private mintCurrentIconType As enumIconType
    Private mblnUpdateAvailable As Boolean

    ''' <summary>
    ''' Whether the main form was visible when an area selection began, so a cancelled selection
    ''' restores it only in that case.
    ''' </summary>
    Private mblnMainVisible As Boolean

    ''' <summary>
    ''' Start and finish of the running delayed-screenshot countdown; the timer tick derives both
    ''' the clock frame and the capture moment from these two values.
    ''' </summary>
    Private mdtmDelayedScreenshotStart As Date
    Private mdtmDelayedScreenshotFinish As Date

    'icon handle of the clock frame currently shown in the notify area
    Private mhTimeIcon As IntPtr

    ''' <summary>
    ''' Frees the native icon handles that Bitmap.GetHicon creates for the clock frames.
    ''' </summary>
    Private Declare Function DestroyIcon Lib "user32.dll" (ByVal hIcon As IntPtr) As Boolean

#End Region

#Region "Form Events"

    ''' <summary>
    ''' The order matters: InitSettings uses the hotkey object built by InitHotKeys and reads the
    ''' settings loaded just before. It runs while mfrmMain is still Nothing, so its InitServer call
    ''' is skipped and mfrmMain.Init is called explicitly instead.
    ''' </summary>
    Private Sub frmStart_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'load settings
            clsSettings.LoadSettings()

            NotifyIcon.Text &= " " & clsHelper.GetAppVersion()

            ' Hides this start-up form on its first tick, after it has been shown, so only the
            ' tray icon stays visible.
            tmrHideTimer.Start()

            InitHotKeys()

            InitSettings()

            InitNotifyIcons()

            mfrmMagnifier = New frmMagnifier
            mfrmAreaSelection = New frmAreaSelection
            mfrmMain = New frmMain

            mfrmMain.Init()

            ' The first update check fires after 10 seconds; the tick handler then raises the
            ' interval to one hour.
            tmrCheckUpdate.Interval = 10000
            tmrCheckUpdate.Start()

            'translate
            clsNLS.NLS.Translate(mnuNotifyMenu)

            NotifyIcon.Visible = True

            ' Defers the empty-server-list prompt until the message loop is running and the tray
            ' icon is visible.
            tmrStart.Start()


        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmStart_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' mfrmMain is Nothing if loading failed before the forms were created; closing is then
            ' skipped.
            If Not IsNothing(mfrmMain) Then
                CloseForms()
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub tmrHideTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrHideTimer.Tick
        Try
            Me.Hide()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Acts as a one-shot timer: it stops itself first, so the prompt appears at most once per
    ''' start.
    ''' </summary>
    Private Sub tmrStart_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrStart.Tick
        Try
            tmrStart.Stop()

            ' NoServerMessageAtStart being True means the prompt is still wanted; ticking "don't
            ' show again" sets it False and saves it at once, so the choice persists even if no
            ' settings dialog follows.
            If clsSettings.NoServerMessageAtStart AndAlso clsSettings.ServerList.Count = 0 Then

                Using objfrmServerListEmpty As New frmServerListEmpty
                    Dim objDialogResult As DialogResult


                    objDialogResult = objfrmServerListEmpty.ShowDialog(Me)

                    If objfrmServerListEmpty.DontShowAgain Then
                        clsSettings.NoServerMessageAtStart = False
                        clsSettings.SaveSettings()
                    End If

                    ' Yes opens the settings dialog on its server list so the user can add a
                    ' server straight away.
                    If objDialogResult = Windows.Forms.DialogResult.Yes Then
                        OpenSettings(True)
                    End If

                End Using

            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        ' Windows sends &H11 (WM_QUERYENDSESSION) to every top-level window when the session is
        ' ending.
        Const WM_QUERYENDSESSION As Integer = &H11
        Dim WM_QUERYENDSESSION_MESSAGE As Integer

        Try
            'is triggered when windows shutdown
            WM_QUERYENDSESSION_MESSAGE = WM_QUERYENDSESSION 'close message

            Select Case m.Msg
                Case WM_QUERYENDSESSION_MESSAGE
                    ' Child forms are force-closed before the process is killed, which gives them
                    ' a chance to run their own close handling.
                    CloseForms()
                    'kill process because config is not saved
                    System.Diagnostics.Process.GetCurrentProcess().Kill()
            End Select
            MyBase.WndProc(m)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region "Init"

    ''' <summary>
    ''' Can run repeatedly (at load and after every settings dialog). Each global shortcut is
    ''' removed before it is re-added, so changed keys replace the old registration instead of
    ''' piling up. The last argument True marks these as global hotkeys, which fire even when the
    ''' main form is inactive.
    ''' </summary>
    Private Sub InitSettings()

        Try
            mobjHotkey.RemoveHotKey("SCREENSHOT")
            mobjHotkey.RemoveHotKey("SELECT_AREA")
            mobjHotkey.RemoveHotKey("DELAYED_SCREENSHOT")
            mobjHotkey.RemoveHotKey("MAGNIFIER")
            mobjHotkey.AddHotKey("SCREENSHOT", clsSettings.ScreenshotShortcutKey, clsSettings.ScreenshotShortcutModifier, True)
            mobjHotkey.AddHotKey("SELECT_AREA", clsSettings.AreaScreenshotShortcutKey, clsSettings.AreaScreenshotShortcutModifier, True)
            mobjHotkey.AddHotKey("DELAYED_SCREENSHOT", clsSettings.DelayedScreenshotShortcutKey, clsSettings.DelayedScreenshotShortcutModifier, True)
            mobjHotkey.AddHotKey("MAGNIFIER", clsSettings.MagnifierShortcutKey, clsSettings.MagnifierShortcutModifier, True)

            ' The menu only displays the shortcut text; the actual key handling comes from the
            ' hotkeys registered above.
            cmdNotifyMenuScreenshot.ShortcutKeyDisplayString = New clsShortcut(clsSettings.ScreenshotShortcutModifier, clsSettings.ScreenshotShortcutKey).ToString
            cmdNotifyMenuAreaScreenshot.ShortcutKeyDisplayString = New clsShortcut(clsSettings.AreaScreenshotShortcutModifier, clsSettings.AreaScreenshotShortcutKey).ToString
            cmdNotifyMenuDelayedScreenshot.ShortcutKeyDisplayString = New clsShortcut(clsSettings.DelayedScreenshotShortcutModifier, clsSettings.DelayedScreenshotShortcutKey).ToString
            cmdNotifyMenuMagnifier.ShortcutKeyDisplayString = New clsShortcut(clsSettings.MagnifierShortcutModifier, clsSettings.MagnifierShortcutKey).ToString

            'remove all custom command menu items
            If Not IsNothing(mhtCustomCommandMenuItems) Then
                Dim objCustomCommandMenuItem As ToolStripMenuItem

                ' Tears down everything the previous run created for custom commands: menu item,
                ' click handler and the hotkey named "CUSTOMCOMMAND_" plus the command's Index.
                For Each objCustomCommandMenuItem In mhtCustomCommandMenuItems.Keys
                    Me.mnuNotifyMenu.Items.Remove(objCustomCommandMenuItem)
                    RemoveHandler objCustomCommandMenuItem.Click, AddressOf CustomCommand_Click

                    mobjHotkey.RemoveHotKey("CUSTOMCOMMAND_" & CStr(CType(mhtCustomCommandMenuItems.Item(objCustomCommandMenuItem), clsCustomCommand).Index))
                Next
                mhtCustomCommandMenuItems.Clear()

            End If

            mhtCustomCommandMenuItems = New Hashtable


            'add custom commands
            Dim objSortedList As SortedList
            Dim objCustomCommand As clsCustomCommand

            ' Sorting by Index gives a stable menu order. Two commands with the same Index make
            ' SortedList.Add throw, which jumps to the error handler and leaves the remaining
            ' setup undone.
            objSortedList = New SortedList

            For Each objCustomCommand In clsSettings.CustomCommandList
                objSortedList.Add(objCustomCommand.Index, objCustomCommand)
            Next

            ' Walks from the highest Index down and inserts each item at position 10, so each
            ' insert pushes the previous ones down. For indexes 1, 2, 3: 3 goes to slot 10, then 2
            ' takes slot 10 and 3 moves to 11, then 1 gives 1, 2, 3 in ascending order from slot
            ' 10.
            For intIndex As Integer = objSortedList.Count - 1 To 0 Step -1

                objCustomCommand = CType(objSortedList.GetByIndex(intIndex), clsCustomCommand)

                Dim objCustomCommandMenuItem As ToolStripMenuItem
                objCustomCommandMenuItem = New ToolStripMenuItem(objCustomCommand.CommandName, Nothing, AddressOf CustomCommand_Click)
                objCustomCommandMenuItem.ShortcutKeyDisplayString = objCustomCommand.Shortcut.ToString

                mhtCustomCommandMenuItems.Add(objCustomCommandMenuItem, objCustomCommand)

                ' Image 0 of ImageList16 is the custom-command glyph; images 1 to 6 are used for
                ' the tray icons.
                objCustomCommandMenuItem.Image = Me.ImageList16.Images(0)

                Me.mnuNotifyMenu.Items.Insert(10, objCustomCommandMenuItem)

                ' The hotkey name carries the command's Index, which the hotkey handler parses
                ' back to find the command.
                mobjHotkey.AddHotKey("CUSTOMCOMMAND_" & CStr(objCustomCommand.Index), objCustomCommand.Shortcut.Key, objCustomCommand.Shortcut.Modifier, True)

            Next

            ' The separator is shown only when at least one custom command exists.
            NotifyCommandSeparator.Visible = (clsSettings.CustomCommandList.Count > 0)

            If Not IsNothing(mfrmMain) Then
                mfrmMain.InitServer()
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' blnShowServerList makes the dialog open on its server list; callers pass True from the
    ''' empty-server prompt and from the main form.
    ''' </summary>
    Private Sub OpenSettings(ByVal blnShowServerList As Boolean)

        Try
            Using objfrmSettings As New frmSettings

                objfrmSettings.ShowServerList = blnShowServerList

                If objfrmSettings.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    ' When the dialog reports that a restart is needed, the user is asked. On Yes
                    ' the child forms are closed first and the application restarts.
                    If objfrmSettings.RestartApplication Then
                        Dim blnRestart As Boolean
                        blnRestart = (MessageBox.Show(Me, clsNLS.NLS.GetTranslation(117) & System.Environment.NewLine & System.Environment.NewLine & clsNLS.NLS.GetTranslation(118), "RallaLin", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes)

                        If blnRestart Then
                            CloseForms()
                            Application.Restart()
                        End If
                    End If
                End If

            End Using

            ' Runs after the dialog however it closed, even on Cancel, so the hotkeys, menu and
            ' server setup always match the current settings.
            InitSettings()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Each form is checked separately because loading may have stopped after creating only some of
    ''' them.
    ''' </summary>
    Private Sub CloseForms()
        Try
            'hide forms to save time
            If Not IsNothing(mfrmMagnifier) Then
                mfrmMagnifier.ForceClose()
            End If

            If Not IsNothing(mfrmAreaSelection) Then
                mfrmAreaSelection.ForceClose()
            End If

            If Not IsNothing(mfrmMain) Then
                mfrmMain.ForceClose()
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region "Menu Taskbar"

    Private Sub NotifyIcon_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon.MouseClick
        Try
            ' Clicks are ignored while sending, because the main form is busy with the send.
            If mblnSending Then Exit Sub

            If e.Button = Windows.Forms.MouseButtons.Left Then
                'show screenshot
                Screenshot()
                mfrmMain.FormShow()
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdNotifyMenuScreenshot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNotifyMenuScreenshot.Click
        Try
            Screenshot()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdNotifyMenuAreaScreenshot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNotifyMenuAreaScreenshot.Click
        Try
            ' Existing annotations are removed before the new area capture replaces the image.
            mfrmMain.RemoveAllElements()
            AreaScreenshot()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdNotifyMenuDelayedScreenshot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNotifyMenuDelayedScreenshot.Click
        Try
            mfrmMain.RemoveAllElements()
            DelayedScreenshotBegin()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdNotifyMenuMagnifier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNotifyMenuMagnifier.Click
        Try
            SwitchMagnifier()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub CustomCommand_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' The sender is the menu item itself, used as the key into the item-to-command table
            ' built in InitSettings.
            ExecuteCommand(CType(mhtCustomCommandMenuItems(sender), clsCustomCommand).URL)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdNotifyMenuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNotifyMenuExit.Click
        Try
            Me.Close()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdNotifyMenuShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNotifyMenuShow.Click
        Try
            mfrmMain.FormShow()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdNotifyMenuSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNotifyMenuSettings.Click
        Try
            OpenSettings(False)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdNotifyMenuInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNotifyMenuInfo.Click
        Try
            Using objfrmInfo As New frmInfo
                objfrmInfo.ShowDialog(Me)
            End Using
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdNotifyMenuCheckForUpdates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNotifyMenuCheckForUpdates.Click
        Try
            OpenUpdateForm()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdSubmitBug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmitBug.Click
        Try
            basGlobal.SubmitBugOnline(Nothing)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdNotifyMenuDonate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNotifyMenuDonate.Click
        Try
            basGlobal.ShowDonateForm()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Any failure of Process.Start is passed to the error handler, so a bad command is reported.
    ''' </summary>
    Private Sub ExecuteCommand(ByVal strCommand As String)
        Try
            System.Diagnostics.Process.Start(strCommand)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region "Tray Animation"

    ''' <summary>
    ''' Each frame is converted once into a native icon and cached here, so later icon changes reuse
    ''' these icons instead of creating new handles. Images 1 to 6 of ImageList16 map to the six
    ''' enum values in order.
    ''' </summary>
    Private Sub InitNotifyIcons()

        Try
            mobjNotifyIcons = New Dictionary(Of enumIconType, Icon)

            mobjNotifyIcons.Add(enumIconType.RedBug, Icon.FromHandle(New Bitmap(Me.ImageList16.Images(1)).GetHicon))
            mobjNotifyIcons.Add(enumIconType.BugSendAnim_1, Icon.FromHandle(New Bitmap(Me.ImageList16.Images(2)).GetHicon))
            mobjNotifyIcons.Add(enumIconType.BugSendAnim_2, Icon.FromHandle(New Bitmap(Me.ImageList16.Images(3)).GetHicon))
            mobjNotifyIcons.Add(enumIconType.BugSendAnim_3, Icon.FromHandle(New Bitmap(Me.ImageList16.Images(4)).GetHicon))
            mobjNotifyIcons.Add(enumIconType.BugSendAnim_4, Icon.FromHandle(New Bitmap(Me.ImageList16.Images(5)).GetHicon))
            mobjNotifyIcons.Add(enumIconType.BugSendAnim_5, Icon.FromHandle(New Bitmap(Me.ImageList16.Images(6)).GetHicon))

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

    Private Sub tmrSendAnim_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrSendAnim.Tick
        Try
            ' The current frame is shown first and the next one is chosen afterwards. Frames cycle
            ' 1→2→3→4→5→1; a value outside the animation frames (RedBug) is shown but never
            ' advanced.
            If mblnSending Then

                NotifyIcon.Icon = mobjNotifyIcons.Item(mintCurrentIconType)

                Select Case mintCurrentIconType
                    Case enumIconType.BugSendAnim_1
                        mintCurrentIconType = enumIconType.BugSendAnim_2
                    Case enumIconType.BugSendAnim_2
                        mintCurrentIconType = enumIconType.BugSendAnim_3
                    Case enumIconType.BugSendAnim_3
                        mintCurrentIconType = enumIconType.BugSendAnim_4
                    Case enumIconType.BugSendAnim_4
                        mintCurrentIconType = enumIconType.BugSendAnim_5
                    Case enumIconType.BugSendAnim_5
                        mintCurrentIconType = enumIconType.BugSendAnim_1
                End Select

            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region "Hotkeys"

    ''' <summary>
    ''' Registers the in-app shortcuts with the last argument False, so the hotkey handler only acts
    ''' on them while the main form is active. The configurable global shortcuts are added in
    ''' InitSettings.
    ''' </summary>
    Private Sub InitHotKeys()

        'init hotkeys

        Try
            ' The hotkey object is given this form, and its HotKeyPressed event is handled here.
            mobjHotkey = New clsHotkey(Me)

            'app
            mobjHotkey.AddHotKey("ESC", Keys.Escape, enumModifiers.None, False)
            mobjHotkey.AddHotKey("SELECT_ALL", Keys.A, enumModifiers.Control, False)
            mobjHotkey.AddHotKey("COPY", Keys.C, enumModifiers.Control, False)
            mobjHotkey.AddHotKey("PASTE", Keys.V, enumModifiers.Control, False)
            mobjHotkey.AddHotKey("DELETE", Keys.Delete, enumModifiers.None, False)

            mobjHotkey.AddHotKey("LEFT", Keys.Left, enumModifiers.None, False)
            mobjHotkey.AddHotKey("RIGHT", Keys.Right, enumModifiers.None, False)
            mobjHotkey.AddHotKey("UP", Keys.Up, enumModifiers.None, False)
            mobjHotkey.AddHotKey("DOWN", Keys.Down, enumModifiers.None, False)

            mobjHotkey.AddHotKey("LEFT_CTRL", Keys.Left, enumModifiers.Control, False)
            mobjHotkey.AddHotKey("RIGHT_CTRL", Keys.Right, enumModifiers.Control, False)
            mobjHotkey.AddHotKey("UP_CTRL", Keys.Up, enumModifiers.Control, False)
            mobjHotkey.AddHotKey("DOWN_CTRL", Keys.Down, enumModifiers.Control, False)

            mobjHotkey.AddHotKey("F1", Keys.F1, enumModifiers.None, False)
            mobjHotkey.AddHotKey("F2", Keys.F2, enumModifiers.None, False)
            mobjHotkey.AddHotKey("F3", Keys.F3, enumModifiers.None, False)
            mobjHotkey.AddHotKey("F4", Keys.F4, enumModifiers.None, False)
            mobjHotkey.AddHotKey("F5", Keys.F5, enumModifiers.None, False)
            mobjHotkey.AddHotKey("F6", Keys.F6, enumModifiers.None, False)
            mobjHotkey.AddHotKey("F7", Keys.F7, enumModifiers.None, False)
            mobjHotkey.AddHotKey("F8", Keys.F8, enumModifiers.None, False)
            mobjHotkey.AddHotKey("F9", Keys.F9, enumModifiers.None, False)
            mobjHotkey.AddHotKey("F10", Keys.F10, enumModifiers.None, False)
            mobjHotkey.AddHotKey("F11", Keys.F11, enumModifiers.None, False)
            mobjHotkey.AddHotKey("F12", Keys.F12, enumModifiers.None, False)

            mobjHotkey.AddHotKey("ZOOM_IN", Keys.Add, enumModifiers.Control, False)
            mobjHotkey.AddHotKey("ZOOM_OUT", Keys.Subtract, enumModifiers.Control, False)

            'add other later in initsettings

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

    Private Sub mobjHotkey_HotKeyPressed(ByVal e As clsHotKeyEventArgs) Handles mobjHotkey.HotKeyPressed

        Dim intSmallOffset As Integer, intMediumOffset As Integer

        Try
            ' No hotkey acts while a send is in progress.
            If mblnSending Then Exit Sub

            ' In-app shortcuts such as Ctrl+C or the arrow keys pass through unless the main form
            ' is active, so they do not act while the user works elsewhere.
            If Not e.Global AndAlso Not mfrmMain.FormActive Then
                Exit Sub
            End If

            ' A plain arrow moves the selected elements by 1 pixel and Ctrl+arrow moves them by
            ' 50; the variable names are swapped relative to those sizes.
            intMediumOffset = 1
            intSmallOffset = 50

            Select Case e.Name

                Case "SCREENSHOT"
                    Screenshot()

                Case "SELECT_AREA"
                    mfrmMain.RemoveAllElements()
                    AreaScreenshot()

                Case "DELAYED_SCREENSHOT"
                    DelayedScreenshotBegin()

                Case "ESC"
                    mfrmAreaSelection.Cancel()

                Case "SELECT_ALL"
                    mfrmMain.SelectAllElements()

                Case "COPY"
                    mfrmMain.CopyToClipboard()

                Case "PASTE"
                    mfrmMain.PasteFromClipboard()

                Case "DELETE"
                    mfrmMain.RemoveSelectedElements()

                Case "LEFT"
                    mfrmMain.MoveElements(-intMediumOffset, 0)

                Case "RIGHT"
                    mfrmMain.MoveElements(intMediumOffset, 0)

                Case "UP"
                    mfrmMain.MoveElements(0, -intMediumOffset)

                Case "DOWN"
                    mfrmMain.MoveElements(0, intMediumOffset)

                Case "LEFT_CTRL"
                    mfrmMain.MoveElements(-intSmallOffset, 0)

                Case "RIGHT_CTRL"
                    mfrmMain.MoveElements(intSmallOffset, 0)

                Case "UP_CTRL"
                    mfrmMain.MoveElements(0, -intSmallOffset)

                Case "DOWN_CTRL"
                    mfrmMain.MoveElements(0, intSmallOffset)

                Case "F1"
                    basGlobal.ShowOnlineHelp()

                Case "F2"
                    mfrmMain.InitEditMode(enumEditMode.None)

                Case "F3"
                    mfrmMain.InitEditMode(enumEditMode.Rectangle)

                Case "F4"
                    mfrmMain.InitEditMode(enumEditMode.Elipse)

                Case "F5"
                    mfrmMain.InitEditMode(enumEditMode.Line)

                Case "F6"
                    mfrmMain.InitEditMode(enumEditMode.Arrow)

                Case "F7"
                    mfrmMain.InitEditMode(enumEditMode.Text)

                Case "F8"
                    mfrmMain.InitEditMode(enumEditMode.Pen)

                Case "F9"
                    mfrmMain.InitEditMode(enumEditMode.Image)

                Case "F10"
                    mfrmMain.InitEditMode(enumEditMode.Highlight)

                Case "F11"
                    mfrmMain.InitEditMode(enumEditMode.HighlightReverse)

                ' F12 toggles cropping: it removes an existing crop, otherwise it enters crop
                ' mode.
                Case "F12"
                    If mfrmMain.CropExist Then
                        mfrmMain.RemoveCrop()
                    Else
                        mfrmMain.InitEditMode(enumEditMode.Crop)
                    End If

                Case "ZOOM_IN"
                    mfrmMain.ZoomIn()

                Case "ZOOM_OUT"
                    mfrmMain.ZoomOut()

                Case "MAGNIFIER"
                    SwitchMagnifier()

                Case Else
                    ' The prefix "CUSTOMCOMMAND_" has 14 characters, so Substring(14) leaves the
                    ' Index; "CUSTOMCOMMAND_7" yields 7. The command is then looked up in the
                    ' settings list, and the first entry with that Index is run.
                    If e.Name.StartsWith("CUSTOMCOMMAND_") Then
                        Dim intIndex As Integer
                        intIndex = CInt(e.Name.Substring(14))
                        Dim objCustomCommand As clsCustomCommand
                        For Each objCustomCommand In clsSettings.CustomCommandList
                            If objCustomCommand.Index = intIndex Then
                                ExecuteCommand(objCustomCommand.URL)
                                Exit For
                            End If
                        Next
                    End If


            End Select


        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try


    End Sub

#End Region

#Region "Update"

    Private Sub OpenUpdateForm()

        Try
            Using objfrmUpdate As New frmUpdate
                objfrmUpdate.ShowDialog(Me)
            End Using

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' After the first 10-second run, the interval becomes 3,600,000 ms, so later checks run
    ''' hourly. The flag is cleared on every tick, so a later balloon click opens the update form
    ''' only if the most recent check found an update.
    ''' </summary>
    Private Sub tmrCheckUpdate_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrCheckUpdate.Tick
        Try
            tmrCheckUpdate.Interval = 3600000
            mblnUpdateAvailable = False

            If clsSettings.CheckForUpdates Then

                Select Case clsUpdate.GetUpdateState.State

                    Case clsUpdateState.enumUpdateState.UpdateAvailable
                        mblnUpdateAvailable = True
                        ' The balloon asks to stay for 30,000 ms; a click on it is handled in
                        ' NotifyIcon_BalloonTipClicked.
                        NotifyIcon.ShowBalloonTip(30000, clsNLS.NLS.GetTranslation(119), clsNLS.NLS.GetTranslation(120), ToolTipIcon.Info)
                End Select


            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub NotifyIcon_BalloonTipClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon.BalloonTipClicked

        Try

            ' The same balloon event serves every balloon; without a pending update it opens the
            ' homepage instead.
            If mblnUpdateAvailable Then
                OpenUpdateForm()
            Else
                basGlobal.ShowHomepage()
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

#End Region

#Region "Screenshot"

    ''' <summary>
    ''' Cancels any running countdown first, so a manual capture cannot be followed by a second,
    ''' delayed one.
    ''' </summary>
    Private Sub Screenshot()
        Try
            DelayedScreenshotEnd()
            mfrmMain.RemoveAllElements()
            mfrmMain.CaptureScreen()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub AreaScreenshot()

        Try
            DelayedScreenshotEnd()
            'set selection area
            'put frmAreaSelection over all screens (black + rectangle with selection is shown)

            If mfrmAreaSelection.Visible Then Exit Sub

            ' Recorded before hiding, so the Canceled handler can restore the earlier state.
            mblnMainVisible = mfrmMain.Visible

            mfrmMain.FormHide()

            ' Blocks the UI thread for 300 ms so the main form's hiding can take effect before the
            ' overlay appears.
            Thread.Sleep(300)

            mfrmAreaSelection.Show()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

    Private Sub mfrmAreaSelection_AreaSelected(ByVal sender As Object, ByVal e As System.EventArgs) Handles mfrmAreaSelection.AreaSelected
        Try
            ' The selected region's image goes to the main form, which is then shown with it.
            mfrmMain.SetAreaScreenshot(mfrmAreaSelection.GetImage)
            mfrmMain.FormShow()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

    Private Sub mfrmAreaSelection_Canceled(ByVal sender As Object, ByVal e As System.EventArgs) Handles mfrmAreaSelection.Canceled
        Try
            If mblnMainVisible Then
                mfrmMain.FormShow()
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub mfrmMain_AreaScreenshot(ByVal sender As Object, ByVal e As System.EventArgs) Handles mfrmMain.AreaScreenshot

        Try
            AreaScreenshot()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub
#End Region

#Region "Delayed Screenshot"

    ''' <summary>
    ''' The main form is hidden for the whole countdown. The delay comes from settings in seconds;
    ''' with 3 seconds, the finish time is start plus 3 s.
    ''' </summary>
    Private Sub DelayedScreenshotBegin()
        Try
            mfrmMain.FormHide()

            mdtmDelayedScreenshotStart = Now
            mdtmDelayedScreenshotFinish = mdtmDelayedScreenshotStart.AddSeconds(clsSettings.DelayedScreenshotDelayTime)

            tmrDelayedScreenshot.Start()

            ' Calls the tick directly so the first clock frame appears at once instead of after
            ' the first timer interval. With a delay of 0, this call captures immediately, because
            ' the current time already equals or passes the finish time.
            tmrDelayedScreenshot_Tick(Nothing, Nothing)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Stops the countdown and puts back the normal tray icon. Screenshots, area selections and
    ''' sends also call it to cancel a pending delayed capture.
    ''' </summary>
    Private Sub DelayedScreenshotEnd()
        Try
            tmrDelayedScreenshot.Stop()
            NotifyIcon.Icon = mobjNotifyIcons.Item(enumIconType.RedBug)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub tmrDelayedScreenshot_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrDelayedScreenshot.Tick
        Try
            ' Returns once the countdown has been stopped, so a direct call or a tick queued after
            ' DelayedScreenshotEnd does nothing.
            If Not tmrDelayedScreenshot.Enabled Then Exit Sub

            Dim dtmCurrent As Date
            dtmCurrent = Now

            Dim dblMillisecondsTotal As Double
            dblMillisecondsTotal = mdtmDelayedScreenshotFinish.Subtract(mdtmDelayedScreenshotStart).TotalMilliseconds

            Dim dblMilliseconds As Double
            dblMilliseconds = dtmCurrent.Subtract(mdtmDelayedScreenshotStart).TotalMilliseconds

            ' A clock frame is chosen only while time remains; with a total of 0 this branch is
            ' skipped and the capture below runs.
            If dblMillisecondsTotal > dblMilliseconds Then
                Dim intTimeImageIndex As Integer
                ' Maps elapsed time linearly onto the frame range. With 11 frames and 5000 ms
                ' total, 2500 ms elapsed gives 10 / 5000 × 2500 = 5. CInt rounds to the nearest
                ' integer, ties to even.
                intTimeImageIndex = CInt((ImageListTime.Images.Count - 1) / dblMillisecondsTotal * dblMilliseconds)

                If ImageListTime.Images.Count > intTimeImageIndex Then
                    Dim hIcon As IntPtr
                    ' The image list hands out a copy of its bitmap, which is disposed here.
                    Using objBitmap As Bitmap = DirectCast(ImageListTime.Images(intTimeImageIndex), Bitmap)
                        hIcon = objBitmap.GetHicon
                    End Using
                    ' The new handle is put on the tray icon before the previous one is destroyed,
                    ' so the displayed icon never refers to a freed handle. Only one clock handle
                    ' is kept at a time.
                    NotifyIcon.Icon = Icon.FromHandle(hIcon)
                    If mhTimeIcon <> IntPtr.Zero Then
                        DestroyIcon(mhTimeIcon)
                    End If
                    mhTimeIcon = hIcon
                End If
            End If

            ' Once the finish time is reached, the countdown stops and the normal icon returns
            ' before the capture is taken.
            If dtmCurrent.CompareTo(mdtmDelayedScreenshotFinish) >= 0 Then
                DelayedScreenshotEnd()
                mfrmMain.CaptureScreen()
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

    Private Sub mfrmMain_DelayedScreenshot(ByVal sender As Object, ByVal e As System.EventArgs) Handles mfrmMain.DelayedScreenshot
        Try
            DelayedScreenshotBegin()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region "Send bug"

    Private Sub mfrmMain_BeginSending(ByVal sender As Object, ByVal e As clsBeginSendingEventArgs) Handles mfrmMain.BeginSending
        'disable notify icon (sending bug)
        Try
            ' A pending delayed capture is cancelled so it cannot fire during the send.
            DelayedScreenshotEnd()
            mblnSending = True
            'disable context menu
            NotifyIcon.ContextMenuStrip = Nothing
            mintCurrentIconType = enumIconType.BugSendAnim_1
            ' Shows the first animation frame at once; the timer then continues the cycle from
            ' frame 2.
            tmrSendAnim_Tick(Nothing, Nothing)
            tmrSendAnim.Start()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub mfrmMain_EndSending(ByVal sender As Object, ByVal e As clsEndSendingEventArgs) Handles mfrmMain.EndSending
        'enable notify icon (send bug)
        Try
            mblnSending = False
            ' Reverses every change BeginSending made: menu, animation and normal tray icon.
            NotifyIcon.ContextMenuStrip = mnuNotifyMenu
            tmrSendAnim.Stop()
            NotifyIcon.Icon = mobjNotifyIcons.Item(enumIconType.RedBug)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

#End Region

#Region "Magnifier"

    Private Sub SwitchMagnifier()
        Try
            ' The magnifier is toggled: closed if visible, otherwise started with the style, size
            ' and zoom factor from settings.
            If mfrmMagnifier.Visible Then
                mfrmMagnifier.Cancel()

            Else
                mfrmMagnifier.Start(clsSettings.MagnifierStyle, clsSettings.MagnifierSize, clsSettings.MagnifierZoomFactor)

            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

#End Region

#Region "MainForm Events"

    Private Sub mfrmMain_OpenSettings(ByVal sender As Object, ByVal e As System.EventArgs) Handles mfrmMain.OpenSettings
        'open settings
        Try
            ' Requests from the main form always open the settings dialog on the server list.
            OpenSettings(True)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

#End Region

End Class
