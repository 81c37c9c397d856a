Imports System.Threading

''' <summary>
''' The tray host as users start it: frmStart as the main form, its menu and timers.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' The watcher answers every dialog with No; on a fresh settings folder the start form must
    ''' raise the frmServerListEmpty prompt within ten seconds, and no message box may appear.
    ''' </summary>
    <Fact>
    Public Sub StartLoadsSettingsShowsTrayIconAndOffersSettingsWithoutServer()
        TestEnvironment.UseFreshSettings()
        Using objWatcher As New DialogWatcher(Function(frm)
                                                  frm.DialogResult = DialogResult.No
                                                  Return True
                                              End Function)
            Using frm As New frmStart
                frm.Show()
                Assert.True(DialogWatcher.WaitFor(Function() objWatcher.Seen.Contains("frmServerListEmpty"), 10))
                Assert.True(frm.NotifyIcon.Visible)
                ' The tray text must end with a space and the version, and the version must not be
                ' "0".
                Assert.EndsWith(" " & clsHelper.GetAppVersion(), frm.NotifyIcon.Text)
                Assert.NotEqual("0", clsHelper.GetAppVersion())
                Assert.Empty(objWatcher.Messages)
                frm.Close()
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub UpdateCheckFindsNewerVersionAndDownloadsIt()
        ' Fresh settings are loaded before asking for the update state, which must report
        ' UpdateAvailable.
        TestEnvironment.UseFreshSettings()
        clsSettings.LoadSettings()
        Dim objState As clsUpdateState = clsUpdate.GetUpdateState()
        Assert.Equal(clsUpdateState.enumUpdateState.UpdateAvailable, objState.State)

        ' Deleting the target first keeps a file left by an earlier run from passing the checks
        ' below.
        Dim strTarget As String = Path.Combine(Path.GetTempPath(), Path.GetFileName(objState.FileName))
        File.Delete(strTarget)
        Using objWatcher As New DialogWatcher(), frm As New frmUpdate
            frm.Show()
            Assert.True(frm.cmdUpdate.Visible)
            frm.cmdUpdate.PerformClick()
            ' The downloaded installer (the stand-in Setup) is started and records its start
            Dim strSetupLog As String = Environment.GetEnvironmentVariable("RALLALIN_SETUP_LOG")
            Assert.True(DialogWatcher.WaitFor(Function() File.Exists(strSetupLog) AndAlso File.ReadAllText(strSetupLog).Contains(strTarget & ControlChars.Tab), 20))
            ' A second download of the same URL must match the saved file's length, so a partly
            ' written file fails.
            Assert.Equal(New FileInfo(strTarget).Length, New Net.WebClient().DownloadData(objState.URL).Length)
            Assert.Empty(objWatcher.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub LicenceShowsEnglishAndGermanText()
        TestEnvironment.UseFreshSettings()
        clsSettings.LoadSettings()
        Using frm As New frmLicense
            frm.Show()
            Dim strEnglish As String = frm.txtLicense.Text
            ' Choosing the item whose ID is "DE" must change the licence text away from the
            ' non-empty English one.
            frm.cmbLanguage.SelectedItem = frm.cmbLanguage.Items.Cast(Of clsLanguage)().First(Function(l) l.ID = "DE")
            Assert.NotEqual("", strEnglish)
            Assert.NotEqual(strEnglish, frm.txtLicense.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ErrorHandlerLogsAndShowsTheErrorDialog()
        TestEnvironment.UseFreshSettings()
        ' The log file is named by today's date as year, month and day digits under the app data
        ' Log folder.
        Dim strLog As String = Path.Combine(clsSettings.AppDataPath, "Log", Format(Now, "yyyyMMdd") & ".log")
        Using objWatcher As New DialogWatcher()
            ' One call must both show a message with the exception text and write that text to the
            ' log.
            clsGEH.ErrorHandler(New InvalidOperationException("broken on purpose"))
            Assert.Contains(objWatcher.Messages, Function(s) s.Contains("broken on purpose"))
        End Using
        Assert.Contains("broken on purpose", File.ReadAllText(strLog))
    End Sub

End Class
