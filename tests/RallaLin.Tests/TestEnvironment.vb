''' <summary>
''' What the test command (test.sh) sets up around the tests: the settings file, the replacement
''' server and the logs of the stand-in browser, Skype and mail outbox.
''' </summary>
Public Module TestEnvironment

    Public ReadOnly Property ServerUrl As String
        Get
            Return If(Environment.GetEnvironmentVariable("RALLALIN_SERVER_URL"), "http://127.0.0.1:8765")
        End Get
    End Property

    Public ReadOnly Property ServerFiles As String
        Get
            Return Environment.GetEnvironmentVariable("RALLALIN_SERVER_FILES")
        End Get
    End Property

    ''' <summary>Removes the stored settings, so the next LoadSettings starts from the defaults.</summary>
    Public Sub UseFreshSettings()
        If File.Exists(clsSettings.SettingsFile) Then File.Delete(clsSettings.SettingsFile)
    End Sub

    Public Function WaitForBrowser(ByVal strUrl As String, Optional ByVal intSeconds As Integer = 15) As Boolean
        Dim strLog As String = Environment.GetEnvironmentVariable("RALLALIN_BROWSER_LOG")
        Return DialogWatcher.WaitFor(Function() File.Exists(strLog) AndAlso File.ReadAllText(strLog).Contains(strUrl), intSeconds)
    End Function

End Module
