Imports System.Reflection

''' <summary>
''' Tray capture and Settings jobs through the program's own forms: the tray host frmStart and
''' its menu, the area overlay, the magnifier and the Settings dialog. The start is in StartTests.
''' Settings.xml is kept aside for each test and put back afterwards.
''' </summary>
Public Class TrayAndSettingsTests
    Implements IDisposable

    Private ReadOnly mbytSettings As Byte()

    Public Sub New()
        If File.Exists(clsSettings.SettingsFile) Then mbytSettings = File.ReadAllBytes(clsSettings.SettingsFile)
        TestEnvironment.UseFreshSettings()
        clsSettings.LoadSettings()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        TestEnvironment.UseFreshSettings()
        If mbytSettings IsNot Nothing Then File.WriteAllBytes(clsSettings.SettingsFile, mbytSettings)
    End Sub

#Region "Helpers"

    ''' <summary>
    ''' Saves default settings without the capture sound, the first-run prompt and the update
    ''' check (StartTests has that), changed by objChange, for the next frmStart to load.
    ''' </summary>
    Private Shared Sub SaveTraySettings(Optional ByVal objChange As Action = Nothing)
        clsSettings.PlayScreenshotSound = False
        clsSettings.NoServerMessageAtStart = False
        clsSettings.CheckForUpdates = False
        If objChange IsNot Nothing Then objChange()
        clsSettings.SaveSettings()
    End Sub

    ''' <summary>
    ''' Starts the tray host as the program does, runs the test on it and closes it. Modal forms
    ''' go to objAnswer; no error dialog or message box may appear.
    ''' </summary>
    Private Shared Sub WithTray(ByVal objTest As Action(Of frmStart, DialogWatcher), Optional ByVal objAnswer As Func(Of Form, Boolean) = Nothing)
        Using objWatcher As New DialogWatcher(objAnswer), frm As New frmStart
            frm.Show()
            objTest(frm, objWatcher)
            Assert.Empty(objWatcher.Messages)
            frm.Close()
        End Using
    End Sub

    ''' <summary>One of the forms frmStart owns (its WithEvents fields are private).</summary>
    Private Shared Function Owned(Of T)(ByVal frm As frmStart, ByVal strName As String) As T
        Return CType(GetType(frmStart).GetProperty(strName, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm, Nothing), T)
    End Function

    ''' <summary>Raises a form's own input event (OnMouseDown, OnKeyDown, ...).</summary>
    Private Shared Sub Raise(ByVal frm As Form, ByVal strMethod As String, ByVal objArgs As EventArgs)
        GetType(Control).GetMethod(strMethod, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, New Object() {objArgs})
    End Sub

    Private Shared Function Mouse(ByVal intX As Integer, ByVal intY As Integer) As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, intX, intY, 0)
    End Function

    ''' <summary>Picks the editor's first source button whose text starts with that text (clsNLS ID), as a user would, and returns the canvas image.</summary>
    Private Shared Function SourceImage(ByVal frmEditor As frmMain, ByVal intTextID As Integer) As Bitmap
        Dim optSource As RadioButton = frmEditor.pnlScreenshotButtons.Controls.OfType(Of RadioButton)().First(Function(opt) DirectCast(opt.Tag, clsScreenshotButton).Text.StartsWith(clsNLS.NLS.GetTranslation(intTextID)))
        optSource.PerformClick()
        Return DirectCast(frmEditor.uctlCanvas.GetImage(), Bitmap)
    End Function

    ''' <summary>Picks the editor's full-screen source button and returns the canvas image size.</summary>
    Private Shared Function ScreenSourceSize(ByVal frmEditor As frmMain) As Size
        Return SourceImage(frmEditor, 2).Size
    End Function

#End Region

    <Fact>
    Public Sub CaptureScreenFromTrayMenuOpensEditorWithScreenImage()
        SaveTraySettings()
        WithTray(Sub(frm, objWatcher)
                     frm.cmdNotifyMenuScreenshot.PerformClick()
                     Dim frmEditor As frmMain = Owned(Of frmMain)(frm, "mfrmMain")
                     Assert.True(DialogWatcher.WaitFor(Function() frmEditor.Visible, 10))
                     Assert.Equal(Screen.PrimaryScreen.Bounds.Size, ScreenSourceSize(frmEditor))
                 End Sub)
    End Sub

    ''' <summary>
    ''' The capture key is global: pressed on the X server while no window of the program has the
    ''' keyboard, it opens the editor with a screen image. Once changed in Settings, the new key
    ''' captures and the old one no longer does.
    ''' </summary>
    <Fact>
    Public Sub GlobalCaptureKeyOpensEditorAndMovesWhenChangedInSettings()
        SaveTraySettings()
        WithTray(Sub(frm, objWatcher)
                     Dim frmEditor As frmMain = Owned(Of frmMain)(frm, "mfrmMain")
                     Using objKeyboard As New clsXKeyboard
                         objKeyboard.FocusNoWindow()
                         objKeyboard.Press(clsXKeyboard.XK_Print)
                         Assert.True(DialogWatcher.WaitFor(Function() frmEditor.Visible, 10))
                         Assert.Equal(Screen.PrimaryScreen.Bounds.Size, ScreenSourceSize(frmEditor))

                         frmEditor.FormHide()
                         frm.cmdNotifyMenuSettings.PerformClick()
                         objKeyboard.FocusNoWindow()
                         objKeyboard.Press(clsXKeyboard.XK_Print)
                         Assert.False(DialogWatcher.WaitFor(Function() frmEditor.Visible, 3))
                         objKeyboard.SetKey(clsXKeyboard.XK_Alt_L, True)
                         objKeyboard.Press(clsXKeyboard.XK_Print)
                         objKeyboard.SetKey(clsXKeyboard.XK_Alt_L, False)
                         Assert.True(DialogWatcher.WaitFor(Function() frmEditor.Visible, 10))
                     End Using
                 End Sub,
                 Function(objForm)
                     Dim frmDialog As frmSettings = DirectCast(objForm, frmSettings)
                     frmDialog.BeginInvoke(New MethodInvoker(Sub()
                                                                 frmDialog.uctlScreenshotShortcut.Shortcut = New clsShortcut(enumModifiers.Alt, Keys.PrintScreen)
                                                                 frmDialog.cmdSave.PerformClick()
                                                             End Sub))
                     Return True
                 End Function)
    End Sub

    ''' <summary>
    ''' Capture Screen also offers the topmost titled window (not the editor) as "Active window",
    ''' with that window's size and image.
    ''' </summary>
    <Fact>
    Public Sub CaptureScreenOffersTopmostWindowAsActiveWindow()
        SaveTraySettings()
        WithTray(Sub(frm, objWatcher)
                     Using frmOther As New Form With {.Text = "Other window", .BackColor = Color.Lime, .StartPosition = FormStartPosition.Manual, .Location = New Point(200, 150), .ClientSize = New Size(240, 160)}
                         frmOther.Show()
                         DialogWatcher.WaitFor(Function() False, 1)
                         frm.cmdNotifyMenuScreenshot.PerformClick()
                         Dim frmEditor As frmMain = Owned(Of frmMain)(frm, "mfrmMain")
                         Assert.True(DialogWatcher.WaitFor(Function() frmEditor.Visible, 10))
                         Using objImage As Bitmap = SourceImage(frmEditor, 3)
                             ' Without a window manager (as under test.sh) the window has no frame.
                             Assert.Equal(frmOther.ClientSize, objImage.Size)
                             Assert.Equal(Color.Lime.ToArgb, objImage.GetPixel(objImage.Width \ 2, objImage.Height \ 2).ToArgb)
                         End Using
                     End Using
                 End Sub)
    End Sub

    <Fact>
    Public Sub AreaDragGivesThatAreaAndEscCancels()
        SaveTraySettings()
        WithTray(Sub(frm, objWatcher)
                     Dim frmArea As frmAreaSelection = Owned(Of frmAreaSelection)(frm, "mfrmAreaSelection")
                     Dim frmEditor As frmMain = Owned(Of frmMain)(frm, "mfrmMain")

                     frm.cmdNotifyMenuAreaScreenshot.PerformClick()
                     Assert.True(frmArea.Visible)
                     Raise(frmArea, "OnMouseDown", Mouse(100, 80))
                     Raise(frmArea, "OnMouseMove", Mouse(300, 230))
                     Raise(frmArea, "OnMouseUp", Mouse(300, 230))
                     Assert.False(frmArea.Visible)
                     Assert.True(DialogWatcher.WaitFor(Function() frmEditor.Visible, 10))
                     Assert.Equal(New Size(200, 150), frmEditor.uctlCanvas.GetImage().Size)

                     ' Esc hides the overlay, brings the editor back and keeps its image.
                     frm.cmdNotifyMenuAreaScreenshot.PerformClick()
                     Assert.True(frmArea.Visible)
                     Raise(frmArea, "OnKeyDown", New KeyEventArgs(Keys.Escape))
                     Assert.False(frmArea.Visible)
                     Assert.True(frmEditor.Visible)
                     Assert.Equal(New Size(200, 150), frmEditor.uctlCanvas.GetImage().Size)
                 End Sub)
    End Sub

    <Fact>
    Public Sub DelayedCaptureCountsDownInTrayThenCaptures()
        SaveTraySettings(Sub() clsSettings.DelayedScreenshotDelayTime = 1)
        WithTray(Sub(frm, objWatcher)
                     Dim frmEditor As frmMain = Owned(Of frmMain)(frm, "mfrmMain")
                     Dim objIdleIcon As Icon = frm.NotifyIcon.Icon

                     frm.cmdNotifyMenuDelayedScreenshot.PerformClick()
                     Assert.True(frm.tmrDelayedScreenshot.Enabled)
                     Assert.NotSame(objIdleIcon, frm.NotifyIcon.Icon)
                     Assert.False(frmEditor.Visible)

                     Assert.True(DialogWatcher.WaitFor(Function() Not frm.tmrDelayedScreenshot.Enabled AndAlso frmEditor.Visible, 10))
                     Assert.Equal(Screen.PrimaryScreen.Bounds.Size, ScreenSourceSize(frmEditor))
                 End Sub)
    End Sub

    <Fact>
    Public Sub MagnifierShowsBothSettingsStylesWithVisibleShape()
        SaveTraySettings(Sub()
                             clsSettings.MagnifierStyle = enumMagnifierStyle.Rectangle
                             clsSettings.MagnifierSize = 320
                         End Sub)
        WithTray(Sub(frm, objWatcher)
                     Dim frmMagnifier As frmMagnifier = Owned(Of frmMagnifier)(frm, "mfrmMagnifier")

                     ' The Settings dialog's "Rectangle" is the magnifier's square, 320 x 320 / 1.6.
                     frm.cmdNotifyMenuMagnifier.PerformClick()
                     Assert.Equal(New Size(320, 200), frmMagnifier.Size)
                     Assert.Null(frmMagnifier.Region)
                     frmMagnifier.Cancel()

                     ' Its "RoundGlass" is the round glass; the size is held at 500 at most.
                     frmMagnifier.Start(enumMagnifierStyle.RoundGlass, 900, 3)
                     Assert.Equal(New Size(500, 500), frmMagnifier.Size)
                     Using g As Graphics = frmMagnifier.CreateGraphics()
                         Assert.InRange(frmMagnifier.Region.GetBounds(g).Width, 490.0F, 501.0F)
                     End Using
                     frmMagnifier.Cancel()
                 End Sub)
    End Sub

    <Fact>
    Public Sub CustomCommandAddedInSettingsRunsFromTrayMenu()
        ' The command is a program that leaves a mark. (Mono 6.8's Process.Start refuses a bare
        ' http address, so a URL command would show nothing here.)
        Dim strMark As String = Path.Combine(Path.GetTempPath(), "rallalin-custom-command.mark")
        Dim strURL As String = Path.Combine(Path.GetTempPath(), "rallalin-custom-command.sh")
        File.Delete(strMark)
        File.WriteAllText(strURL, "#!/bin/sh" & vbLf & "echo ran > '" & strMark & "'" & vbLf)
        System.Diagnostics.Process.Start("chmod", "+x '" & strURL & "'").WaitForExit()
        SaveTraySettings()
        WithTray(Sub(frm, objWatcher)
                     ' Settings opens modally from the tray and returns once saved.
                     frm.cmdNotifyMenuSettings.PerformClick()
                     Assert.Equal(New String() {"frmSettings", "frmCustomCommandEdit"}, objWatcher.Seen.ToArray())

                     Dim objCommand As clsCustomCommand = Assert.IsType(Of clsCustomCommand)(Assert.Single(clsSettings.CustomCommandList))
                     Assert.Equal("Docs", objCommand.CommandName)
                     Assert.Equal(enumModifiers.Control Or enumModifiers.Shift, objCommand.Shortcut.Modifier)
                     Assert.Equal(Keys.D, objCommand.Shortcut.Key)

                     frm.mnuNotifyMenu.Items.OfType(Of ToolStripMenuItem)().Single(Function(mnu) mnu.Text = "Docs").PerformClick()
                     Assert.True(DialogWatcher.WaitFor(Function() File.Exists(strMark), 15))
                 End Sub,
                 Function(frm)
                     ' Queued, so the nested edit dialog opens after the watcher's tick returns.
                     If TypeOf frm Is frmSettings Then
                         Dim frmDialog As frmSettings = DirectCast(frm, frmSettings)
                         frmDialog.BeginInvoke(New MethodInvoker(Sub()
                                                                       frmDialog.tabSettings.SelectedTab = frmDialog.tabCustomCommands
                                                                       frmDialog.cmdCustomCommandNew.PerformClick()
                                                                       frmDialog.cmdSave.PerformClick()
                                                                   End Sub))
                     Else
                         Dim frmEdit As frmCustomCommandEdit = DirectCast(frm, frmCustomCommandEdit)
                         frmEdit.txtCommandName.Text = "Docs"
                         frmEdit.txtURL.Text = strURL
                         frmEdit.uctlCommandShortcut.Shortcut = New clsShortcut(enumModifiers.Control Or enumModifiers.Shift, Keys.D)
                         frmEdit.cmdOK.PerformClick()
                     End If
                     Return True
                 End Function)
    End Sub

    <Fact>
    Public Sub SettingsSavedInDialogLoadAgainWithServerAndPasswords()
        Dim objClientID As Guid = clsSettings.ClientID
        clsSettings.ServerList.Add(New clsMantisServer(1, "MantisBT", "Local Mantis", TestEnvironment.ServerUrl & "/mantis", False, "", 8080, True, "tester", "pw-123"))
        clsSettings.SelectedServerIndex = 1

        ' The defaults must pass the dialog unchanged; only the values below are edited.
        Using objWatcher As New DialogWatcher(Function(objForm)
                                                  Dim frmDialog As frmSettings = DirectCast(objForm, frmSettings)
                                                  frmDialog.BeginInvoke(New MethodInvoker(Sub()
                                                                                                frmDialog.numDelayedScreenshotDelayTime.Value = 12
                                                                                                frmDialog.cmbTextSize.SelectedItem = 14.0F
                                                                                                frmDialog.cmbMagnifierStyle.SelectedIndex = 1
                                                                                                frmDialog.numMagnifierSize.Value = 350
                                                                                                frmDialog.chkUpdateUseProxy.Checked = True
                                                                                                frmDialog.txtUpdateProxyAddress.Text = "127.0.0.1"
                                                                                                frmDialog.numUpdateProxyPort.Value = 3128
                                                                                                frmDialog.chkUpdateProxyAuthentication.Checked = True
                                                                                                frmDialog.txtUpdateProxyUserName.Text = "proxy"
                                                                                                frmDialog.txtUpdateProxyPassword.Text = "proxy-pw"
                                                                                                frmDialog.cmdSave.PerformClick()
                                                                                            End Sub))
                                                  Return True
                                              End Function), frm As New frmSettings
            Assert.Equal(DialogResult.OK, frm.ShowDialog())
            Assert.Empty(objWatcher.Messages)
            ' The default text size list offers each size once
            Assert.Equal(32, frm.cmbTextSize.Items.Count)
        End Using

        ' The next start reads it all back, the passwords with the same key.
        clsSettings.ServerList = Nothing
        clsSettings.UpdateProxyAuthenticationPassword = ""
        clsSettings.LoadSettings()
        Assert.Equal(objClientID, clsSettings.ClientID)
        Assert.Equal(12, clsSettings.DelayedScreenshotDelayTime)
        Assert.Equal(14.0F, clsSettings.TextDefaultSize)
        Assert.Equal(enumMagnifierStyle.Square, clsSettings.MagnifierStyle)
        Assert.Equal(350, clsSettings.MagnifierSize)
        Assert.Equal(3128, clsSettings.UpdateProxyPort)
        Assert.Equal("proxy-pw", clsSettings.UpdateProxyAuthenticationPassword)
        Dim objServer As clsMantisServer = Assert.IsType(Of clsMantisServer)(Assert.Single(clsSettings.ServerList))
        Assert.Equal("tester", objServer.UserName)
        Assert.Equal("pw-123", objServer.Password)
        Assert.Equal(1, clsSettings.SelectedServerIndex)
    End Sub

    <Fact>
    Public Sub DuplicateShortcutIsRefusedAndNothingSaved()
        Dim blnStillOpen As Boolean
        Using objWatcher As New DialogWatcher(Function(objForm)
                                                  Dim frmDialog As frmSettings = DirectCast(objForm, frmSettings)
                                                  frmDialog.BeginInvoke(New MethodInvoker(Sub()
                                                                                                frmDialog.uctlAreaScreenshotShortcut.Shortcut = frmDialog.uctlScreenshotShortcut.Shortcut
                                                                                                frmDialog.cmdSave.PerformClick()
                                                                                                blnStillOpen = frmDialog.Visible
                                                                                                ' Leaving asks about the changes; the watcher's answer saves nothing.
                                                                                                frmDialog.cmdCancel.PerformClick()
                                                                                            End Sub))
                                                  Return True
                                              End Function), frm As New frmSettings
            frm.ShowDialog()
            Assert.True(blnStillOpen)
            Assert.Contains(objWatcher.Messages, Function(s) s.Contains(New clsShortcut(enumModifiers.None, Keys.PrintScreen).ToString()))
        End Using
        Assert.False(File.Exists(clsSettings.SettingsFile))
        Assert.Equal(enumModifiers.Control, clsSettings.AreaScreenshotShortcutModifier)
    End Sub

End Class
