''' <summary>
''' Configure job of each of the 13 server types: the factory opens the type's edit
''' form (new, then edit), the form is filled as a user would and closed with OK, the factory
''' returns the server, and SaveServer/LoadServer through a settings file give the same values
''' and the same grid text (ServerSettings).
''' </summary>
Public Class ServerConfigureTests

    Private Const URL As String = "http://127.0.0.1:8099/tracker"

    Shared Sub New()
        ' clsNLS fixes its language on first use (GAPS 3.2).
        If clsSettings.LanguageID Is Nothing Then clsSettings.LanguageID = "EN"
    End Sub

    Private Shared Function T(ByVal intID As Integer) As String
        Return clsNLS.NLS.GetTranslation(intID)
    End Function

#Region "Helpers"

    ''' <summary>
    ''' Runs the factory's NewServer (objServer Nothing) or EditServer. The modal edit form it
    ''' shows is filled from the field map (control name -> value, in order) and closed with OK.
    ''' No message box or error dialog may appear.
    ''' </summary>
    Private Shared Function Configure(ByVal strType As String, ByVal objServer As clsServer, ByVal objFields As Dictionary(Of String, Object)) As clsServer

        Dim objFactory As clsServerFactory = clsServerFactoryLoader.GetFactory(strType)
        Assert.NotNull(objFactory)
        Assert.True(objFactory.Editable)

        Dim blnOK As Boolean
        Using objWatcher As New DialogWatcher(Function(frm) Fill(frm, objFields))
            If objServer Is Nothing Then
                blnOK = objFactory.NewServer(Nothing, 1, objServer)
            Else
                blnOK = objFactory.EditServer(objServer, Nothing)
            End If
            Assert.Empty(objWatcher.Messages)
            Assert.Single(objWatcher.Seen)
        End Using

        Assert.True(blnOK)
        Assert.NotNull(objServer)
        Assert.Equal(1, objServer.Index)
        Assert.Equal(objFactory.ServerType, objServer.ServerType)
        Return objServer

    End Function

    Private Shared Function Fill(ByVal frm As Form, ByVal objFields As Dictionary(Of String, Object)) As Boolean
        For Each objField As KeyValuePair(Of String, Object) In objFields
            Dim ctl As Control = frm.Controls.Find(objField.Key, True).Single()
            If TypeOf ctl Is CheckBox Then
                DirectCast(ctl, CheckBox).Checked = CBool(objField.Value)
            ElseIf TypeOf ctl Is NumericUpDown Then
                DirectCast(ctl, NumericUpDown).Value = CDec(objField.Value)
            ElseIf TypeOf ctl Is ComboBox Then
                DirectCast(ctl, ComboBox).SelectedItem = objField.Value
            Else
                ctl.Text = CStr(objField.Value)
            End If
        Next
        DirectCast(frm.Controls.Find("cmdOK", True).Single(), Button).PerformClick()
        Return True
    End Function

    ''' <summary>
    ''' Saves the server as section Server_1, writes and reads the settings file, loads it back
    ''' through the factory named by its Type key and compares what the grid and combo show.
    ''' </summary>
    Private Shared Function RoundTrip(ByVal objServer As clsServer) As clsServer

        Dim objValues As New clsSettingsValues
        clsServerFactoryLoader.GetFactory(objServer.ServerType).SaveServer(objValues, 1, objServer)

        Dim strFile As String = Path.Combine(Path.GetTempPath(), "RallaLin_ServerConfigure_" & Guid.NewGuid().ToString() & ".xml")
        Try
            objValues.Save(strFile)
            objValues = clsSettingsValues.FromFile(strFile)
        Finally
            File.Delete(strFile)
        End Try

        Dim strType As String = objValues.GetSetting("Server_1", "Type", "")
        Assert.Equal(objServer.ServerType, strType)

        Dim objLoaded As clsServer = clsServerFactoryLoader.GetFactory(strType).LoadServer(objValues, 1)
        Assert.Equal(objServer.GetType(), objLoaded.GetType())
        Assert.Equal(1, objLoaded.Index)
        Assert.Equal(objServer.ServerName, objLoaded.ServerName)
        Assert.Equal(objServer.ServerSettings, objLoaded.ServerSettings)
        Assert.Equal(objServer.Description1, objLoaded.Description1)
        Return objLoaded

    End Function

#End Region

    ''' <summary>
    ''' The P8 trackers: name, URL, proxy and stored login. New with every field (names and
    ''' addresses typed with spaces are trimmed), then edit with proxy off and a new name; the
    ''' edit form comes prefilled, so the login stays.
    ''' </summary>
    <Theory>
    <InlineData("Gemini")>
    <InlineData("BugTracker.NET")>
    <InlineData("MantisBT")>
    <InlineData("DoneDone")>
    <InlineData("JIRA")>
    <InlineData("SpiraTest")>
    Public Sub ConfigureUrlProxyLoginServer(ByVal strType As String)

        Dim objServer As Object = Configure(strType, Nothing, New Dictionary(Of String, Object) From {
            {"txtServerName", "  My " & strType & " "},
            {"txtURL", " " & URL & " "},
            {"chkUseProxy", True},
            {"txtProxyAddress", "proxy.local "},
            {"numProxyPort", 3128},
            {"chkUseLoginUser", True},
            {"txtUserName", " tester"},
            {"txtPassword", "s3cret"}})

        Assert.Equal("My " & strType, objServer.ServerName)
        Assert.Equal(URL, objServer.URL)
        Assert.True(CBool(objServer.UseProxy))
        Assert.Equal("proxy.local", objServer.ProxyAddress)
        Assert.Equal(3128, CInt(objServer.ProxyPort))
        Assert.True(CBool(objServer.UseLoginUser))
        Assert.Equal("tester", objServer.UserName)
        Assert.Equal("s3cret", objServer.Password)
        Assert.Equal(T(137) & ": " & URL & ", " & T(162) & ": proxy.local:3128, " & T(156) & ": tester", objServer.ServerSettings)

        Dim objLoaded As Object = RoundTrip(objServer)
        Assert.Equal("s3cret", objLoaded.Password)
        Assert.Equal(3128, CInt(objLoaded.ProxyPort))

        Dim objEdited As Object = Configure(strType, objLoaded, New Dictionary(Of String, Object) From {
            {"txtServerName", "Renamed"},
            {"chkUseProxy", False}})

        Assert.Equal("Renamed", objEdited.ServerName)
        Assert.Equal(URL, objEdited.URL)
        Assert.False(CBool(objEdited.UseProxy))
        Assert.Equal("s3cret", objEdited.Password)
        Assert.Equal(T(137) & ": " & URL & ", " & T(156) & ": tester", objEdited.ServerSettings)
        RoundTrip(objEdited)

    End Sub

    ''' <summary>
    ''' OK with a missing URL, or a checked proxy or login without its address or user, shows the
    ''' hint and keeps the form open; filled in, OK closes it.
    ''' </summary>
    <Fact>
    Public Sub ConfigureRefusesMissingFields()

        Dim objFactory As clsServerFactory = clsServerFactoryLoader.GetFactory("JIRA")
        Dim objServer As clsServer = Nothing
        Dim blnOK As Boolean
        Dim lstOpenAfterOK As New List(Of Boolean)

        ' One step per watcher tick: the OK click is posted, so that the hint's message box opens
        ' outside the tick and the watcher can close it; no step runs while a message box is open.
        Dim intStep As Integer = 0
        Using objWatcher As New DialogWatcher(
            Function(frm)
                If Application.OpenForms.Cast(Of Form)().Any(Function(f) f.GetType().Name = "MessageBoxForm") Then Return False
                Select Case intStep
                    Case 1
                        lstOpenAfterOK.Add(frm.Visible)
                        frm.Controls.Find("txtURL", True).Single().Text = URL
                        DirectCast(frm.Controls.Find("chkUseProxy", True).Single(), CheckBox).Checked = True
                    Case 2
                        lstOpenAfterOK.Add(frm.Visible)
                        frm.Controls.Find("txtProxyAddress", True).Single().Text = "proxy.local"
                        DirectCast(frm.Controls.Find("chkUseLoginUser", True).Single(), CheckBox).Checked = True
                    Case 3
                        lstOpenAfterOK.Add(frm.Visible)
                        frm.Controls.Find("txtUserName", True).Single().Text = "tester"
                End Select
                intStep += 1
                Dim cmdOK As Button = DirectCast(frm.Controls.Find("cmdOK", True).Single(), Button)
                frm.BeginInvoke(New MethodInvoker(AddressOf cmdOK.PerformClick))
                Return intStep > 3
            End Function)

            blnOK = objFactory.NewServer(Nothing, 1, objServer)

            Assert.Equal(3, objWatcher.Messages.Count)
            Assert.Contains(T(191), objWatcher.Messages(0))
            Assert.Contains(T(79), objWatcher.Messages(1))
            Assert.Contains(T(157), objWatcher.Messages(2))
        End Using

        Assert.Equal({True, True, True}, lstOpenAfterOK.ToArray())
        Assert.True(blnOK)
        Assert.Equal(T(137) & ": " & URL & ", " & T(162) & ": proxy.local:8080, " & T(156) & ": tester", objServer.ServerSettings)

    End Sub

    ''' <summary>
    ''' Elementool: the P8 form with the account name instead of the URL.
    ''' </summary>
    <Fact>
    Public Sub ConfigureElementool()

        Dim objServer As clsElementoolServer = Configure("Elementool", Nothing, New Dictionary(Of String, Object) From {
            {"txtAccountName", " acme "},
            {"chkUseProxy", True},
            {"txtProxyAddress", "proxy.local"},
            {"chkUseLoginUser", True},
            {"txtUserName", "tester"},
            {"txtPassword", "s3cret"}})

        ' The name is prefilled with the type name for a new server.
        Assert.Equal("Elementool", objServer.ServerName)
        Assert.Equal("acme", objServer.AccountName)
        Assert.Equal(8080, objServer.ProxyPort)
        Assert.Equal(T(278) & ": acme, " & T(162) & ": proxy.local:8080, " & T(156) & ": tester", objServer.ServerSettings)

        Dim objLoaded As clsElementoolServer = RoundTrip(objServer)
        Assert.Equal("s3cret", objLoaded.Password)

        Dim objEdited As clsElementoolServer = Configure("Elementool", objLoaded, New Dictionary(Of String, Object) From {
            {"chkUseLoginUser", False}})
        Assert.Equal(T(278) & ": acme, " & T(162) & ": proxy.local:8080", objEdited.ServerSettings)
        RoundTrip(objEdited)

    End Sub

    ''' <summary>
    ''' FogBugz: name and URL only.
    ''' </summary>
    <Fact>
    Public Sub ConfigureFogBugz()

        Dim objServer As clsFogBugzServer = Configure("FogBugz", Nothing, New Dictionary(Of String, Object) From {
            {"txtURL", URL & "/default.asp"}})
        Assert.Equal("FogBugz", objServer.ServerName)
        Assert.Equal(T(137) & ": " & URL & "/default.asp", objServer.ServerSettings)

        Dim objEdited As clsFogBugzServer = Configure("FogBugz", RoundTrip(objServer), New Dictionary(Of String, Object) From {
            {"txtServerName", "Bugs"}})
        Assert.Equal("Bugs", objEdited.ServerName)
        Assert.Equal(URL & "/default.asp", objEdited.URL)
        RoundTrip(objEdited)

    End Sub

    ''' <summary>
    ''' SharpForge: name, URL and stored login, no proxy.
    ''' </summary>
    <Fact>
    Public Sub ConfigureSharpForge()

        Dim objServer As clsSharpForgeServer = Configure("SharpForge", Nothing, New Dictionary(Of String, Object) From {
            {"txtServerName", "Forge"},
            {"txtURL", URL},
            {"chkUseLoginUser", True},
            {"txtUserName", "tester"},
            {"txtPassword", "s3cret"}})
        Assert.Equal(T(137) & ": " & URL & ", " & T(156) & ": tester", objServer.ServerSettings)

        Dim objLoaded As clsSharpForgeServer = RoundTrip(objServer)
        Assert.Equal("s3cret", objLoaded.Password)

        Dim objEdited As clsSharpForgeServer = Configure("SharpForge", objLoaded, New Dictionary(Of String, Object) From {
            {"chkUseLoginUser", False}})
        Assert.Equal("Forge", objEdited.ServerName)
        Assert.Equal(T(137) & ": " & URL, objEdited.ServerSettings)
        RoundTrip(objEdited)

    End Sub

    ''' <summary>
    ''' OnTime: name, URL and security token (a GUID).
    ''' </summary>
    <Fact>
    Public Sub ConfigureOnTime()

        Dim guidToken As Guid = Guid.NewGuid()
        Dim objServer As clsOnTimeServer = Configure("OnTime", Nothing, New Dictionary(Of String, Object) From {
            {"txtURL", URL},
            {"txtSecurityToken", guidToken.ToString()}})
        Assert.Equal("OnTime", objServer.ServerName)
        Assert.Equal(guidToken, objServer.SecurityToken)
        Assert.Equal(T(137) & ": " & URL & ", " & T(178) & ": " & guidToken.ToString(), objServer.ServerSettings)

        Dim objEdited As clsOnTimeServer = Configure("OnTime", RoundTrip(objServer), New Dictionary(Of String, Object) From {
            {"txtServerName", "Axo"}})
        Assert.Equal(guidToken, objEdited.SecurityToken)
        RoundTrip(objEdited)

    End Sub

    ''' <summary>
    ''' Skype: the path of an existing program; the name is always the type.
    ''' </summary>
    <Fact>
    Public Sub ConfigureSkype()

        Dim strPath As String = Path.GetTempFileName()
        Try
            Dim objServer As clsSkypeServer = Configure("Skype", Nothing, New Dictionary(Of String, Object) From {
                {"txtPath", strPath}})
            Assert.Equal("Skype", objServer.ServerName)
            Assert.Equal(strPath, objServer.Path)
            Assert.Equal(T(206) & ": " & strPath, objServer.ServerSettings)

            Dim objEdited As clsSkypeServer = Configure("Skype", RoundTrip(objServer), New Dictionary(Of String, Object))
            Assert.Equal(strPath, objEdited.Path)
            RoundTrip(objEdited)
        Finally
            File.Delete(strPath)
        End Try

    End Sub

    ''' <summary>
    ''' Mail client: the attachment's file type; the name is always the type.
    ''' </summary>
    <Fact>
    Public Sub ConfigureMailClient()

        Dim objServer As clsMailClientServer = Configure("Mail Client", Nothing, New Dictionary(Of String, Object) From {
            {"cmbFileType", enumMailClientFileType.JPEG}})
        Assert.Equal(enumMailClientFileType.JPEG, objServer.FileType)
        Assert.Equal(T(228) & ": JPEG", objServer.ServerSettings)

        Dim objEdited As clsMailClientServer = Configure("Mail Client", RoundTrip(objServer), New Dictionary(Of String, Object) From {
            {"cmbFileType", enumMailClientFileType.PNG}})
        Assert.Equal(T(228) & ": PNG", objEdited.ServerSettings)
        RoundTrip(objEdited)

    End Sub

    ''' <summary>
    ''' Application: name and command line with {FILE}.
    ''' </summary>
    <Fact>
    Public Sub ConfigureApplication()

        Dim objServer As clsApplicationServer = Configure("Application", Nothing, New Dictionary(Of String, Object) From {
            {"txtServerName", "Viewer"},
            {"txtCommand", "/usr/bin/env true {FILE}"}})
        Assert.Equal("Viewer", objServer.ServerName)
        Assert.Equal(T(217) & ": /usr/bin/env true {FILE}", objServer.ServerSettings)

        Dim objEdited As clsApplicationServer = Configure("Application", RoundTrip(objServer), New Dictionary(Of String, Object) From {
            {"txtCommand", "/bin/true {FILE}"}})
        Assert.Equal("Viewer", objEdited.ServerName)
        RoundTrip(objEdited)

    End Sub

End Class
