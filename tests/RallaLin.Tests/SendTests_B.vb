''' <summary>
''' Send jobs of Mantis, DoneDone, Jira, SpiraTest and Elementool: the editor's image is sent
''' through the server's own send control as frmMain joins it, to the replacement server. Each
''' test checks the result, the journal lines the server stored with the PNG file it received, the
''' number box where the control shows the new ID, and the address handed to the stand-in browser.
''' </summary>
Public Class SendTests_B

#Region "Helpers"

    ''' <summary>A server of this type at the replacement server's URL plus the path, no stored login.</summary>
    Private Shared Function NewServer(ByVal strType As String, ByVal strPath As String) As clsServer
        ' The tracker path is appended to the base address, e.g. ServerUrl & "/mantis", so each
        ' tracker type answers under its own prefix of one server. The Elementool branch ignores
        ' strURL, which is why its tests pass an empty path.
        Dim strURL As String = TestEnvironment.ServerUrl & strPath
        Select Case strType
            Case "MantisBT"
                ' The Elementool branch shows the argument order after the URL: proxy flag, proxy
                ' address, proxy port, then login flag, user and password. Here False, "" and 0
                ' leave the proxy off, and the last three store no login, so every send has to go
                ' through a login form.
                Return New clsMantisServer(1, strType, "Mantis test", strURL, False, "", 0, False, "", "")
            Case "DoneDone"
                Return New clsDoneDoneServer(1, strType, "DoneDone test", strURL, False, "", 0, False, "", "")
            Case "JIRA"
                Return New clsJiraServer(1, strType, "Jira test", strURL, False, "", 0, False, "", "")
            Case "SpiraTest"
                Return New clsSpiraTestServer(1, strType, "SpiraTest test", strURL, False, "", 0, False, "", "")
            ' Any type not matched above lands here, including the "Elementool" string used by its
            ' tests. The proxy port is the server's port plus one; for example, a server on port
            ' 8099 gives proxy port 8100.
            Case Else
                ' Elementool's address is fixed; the server is reached through its proxy port.
                Return New clsElementoolServer(1, strType, "Elementool test", "acme", True, "127.0.0.1", New Uri(TestEnvironment.ServerUrl).Port + 1, False, "", "")
        End Select
    End Function

    ''' <summary>Answers the login form with alice/secret and picks the first item of each other form's combo boxes.</summary>
    Private Shared Function Answer(ByVal frm As Form) As Boolean
        ' Login forms are recognised by the type-name suffix and answered with the fixed user.
        ' Their result is returned as is, so the combo and OK handling below never touches a login
        ' form.
        If frm.GetType().Name.EndsWith("Login") Then Return SendHarness.Login(frm, "alice", "secret")
        ' Only combos with no selection that have items get index 0. A combo a test has already
        ' set, such as cmbCategories, keeps its choice, and an empty combo stays at -1.
        For Each cmb As ComboBox In frm.Controls.OfType(Of ComboBox)()
            If cmb.SelectedIndex < 0 AndAlso cmb.Items.Count > 0 Then cmb.SelectedIndex = 0
        Next
        ' Setting DialogResult on a modal form closes it, and the caller sees OK.
        frm.DialogResult = DialogResult.OK
        Return True
    End Function

    ''' <summary>Sends, asserts success without messages, and returns the journal lines the send added.</summary>
    Private Shared Function SendOK(ByVal objServer As clsServer, ByVal prepare As Action(Of uctlServerControl), Optional ByVal answer As Func(Of Form, Boolean) = Nothing) As String()
        ' The journal length is read before sending so that the Skip below returns only the lines
        ' this send added. Earlier tests may already have written lines to the same journal.
        Dim intLines As Integer = SendHarness.Journal().Length
        ' A test-specific answerer replaces this default entirely. The lambdas in the tests
        ' therefore end by calling Answer themselves for the forms they do not handle.
        Dim objResult As SendHarness = SendHarness.Send(objServer, prepare, If(answer, AddressOf SendTests_B.Answer))
        ' Messages are checked first, so a failing send reports the texts it showed rather than a
        ' bare False.
        Assert.Empty(objResult.Messages)
        Assert.True(objResult.Success)
        Return SendHarness.Journal().Skip(intLines).ToArray()
    End Function

    ''' <summary>The new issue's number from the journal's "new" line of this tracker.</summary>
    Private Shared Function NewIssue(ByVal strJournal() As String, ByVal strTracker As String) As String
        ' Journal lines are tab-separated: tracker, event, issue, then further fields. Single
        ' fails unless the send logged exactly one "new" line for this tracker. For
        ' "Jira<tab>new<tab>DEMO-3<tab>…", field 2 returns "DEMO-3".
        Dim strLine As String = strJournal.Single(Function(s) s.StartsWith(strTracker & vbTab & "new" & vbTab))
        Return strLine.Split(ControlChars.Tab)(2)
    End Function

    ''' <summary>Asserts one attachment line for the issue and that its file is the editor's PNG.</summary>
    Private Shared Sub AssertAttachment(ByVal strJournal() As String, ByVal strTracker As String, ByVal strIssue As String)
        ' A tab follows the issue in the prefix so that issue "1" cannot match a line for issue
        ' "10".
        Dim strLine As String = strJournal.Single(Function(s) s.StartsWith(strTracker & vbTab & "attachment" & vbTab & strIssue & vbTab))
        ' Field 3 holds the stored file's name, relative to the server's file folder.
        Dim strFile As String = Path.Combine(TestEnvironment.ServerFiles, strLine.Split(ControlChars.Tab)(3))
        Assert.EndsWith(".png", strFile)
        Assert.True(File.Exists(strFile), "missing " & strFile)
        ' Loading the file as an Image shows its bytes decode as a picture. Comparing its size
        ' with the harness image ties it to what the editor sent. Using releases the file handle
        ' afterwards.
        Using objImage As Image = Image.FromFile(strFile)
            Assert.Equal(SendHarness.TestImage().Size, objImage.Size)
        End Using
    End Sub

    ''' <summary>The address reached the stand-in browser as a whole line.</summary>
    Private Shared Sub AssertBrowser(ByVal strURL As String)
        ' The trailing line feed forces a whole-line match, so the expected "...id=1" is not
        ' satisfied by "...id=12".
        Assert.True(TestEnvironment.WaitForBrowser(strURL & vbLf), "browser did not get " & strURL)
    End Sub

    ''' <summary>Answers the first login with a wrong password and cancels the next one.</summary>
    Private Shared Function WrongPassword(ByVal frm As Form) As Boolean
        ' ShowMessage is read late-bound by name. While it is False, a wrong password is typed;
        ' once it reads True, the form is cancelled. This yields exactly two login showings when a
        ' tracker asks again.
        If CBool(CallByName(frm, "ShowMessage", CallType.Get)) Then
            frm.DialogResult = DialogResult.Cancel
            Return True
        End If
        Return SendHarness.Login(frm, "alice", "wrong")
    End Function

#End Region

#Region "Mantis"

    <Fact>
    Public Sub Mantis_NewIssue_WithCategory()
        ' The control is captured inside prepare, so after the send the test can read the ID the
        ' control wrote back.
        Dim numBugID As NumericUpDown = Nothing
        Dim strCategory As String = Nothing
        Dim strJournal() As String = SendOK(NewServer("MantisBT", "/mantis"),
            Sub(ctl)
                numBugID = SendHarness.Find(Of NumericUpDown)(ctl, "numAttachBugID")
                SendHarness.Find(Of RadioButton)(ctl, "optSendNew").Checked = True
                SendHarness.Find(Of TextBox)(ctl, "txtComment").Text = "Mantis screenshot"
            End Sub,
            Function(frm)
                ' Only the project form is handled specially. Selecting the last category first
                ' means Answer leaves it alone, because its SelectedIndex is no longer below 0.
                If TypeOf frm Is frmMantisSelectProject Then
                    Dim cmbCategories As ComboBox = SendHarness.Find(Of ComboBox)(frm, "cmbCategories")
                    cmbCategories.SelectedIndex = cmbCategories.Items.Count - 1
                    ' SelectedCategory is read right after the combo changes, checking that the
                    ' property follows the combo.
                    strCategory = CType(frm, frmMantisSelectProject).SelectedCategory
                End If
                Return Answer(frm)
            End Function)

        Assert.Equal("User interface", strCategory)
        Dim strIssue As String = NewIssue(strJournal, "Mantis")
        AssertAttachment(strJournal, "Mantis", strIssue)
        ' NumericUpDown.Value is Decimal, hence CDec on the journal's text number.
        Assert.Equal(CDec(strIssue), numBugID.Value)
        AssertBrowser(TestEnvironment.ServerUrl & "/mantis/view.php?id=" & strIssue)
    End Sub

    <Fact>
    Public Sub Mantis_AttachToIssue()
        Dim strJournal() As String = SendOK(NewServer("MantisBT", "/mantis"),
            Sub(ctl)
                SendHarness.Find(Of RadioButton)(ctl, "optSendAttach").Checked = True
                SendHarness.Find(Of NumericUpDown)(ctl, "numAttachBugID").Value = 1
            End Sub)

        ' Attaching to an existing issue must log only the attachment line, with no "new" line.
        Assert.Single(strJournal)
        AssertAttachment(strJournal, "Mantis", "1")
        AssertBrowser(TestEnvironment.ServerUrl & "/mantis/view.php?id=1")
    End Sub

    <Fact>
    Public Sub Mantis_WrongPassword_ShowsTrackersMessage()
        Dim intLines As Integer = SendHarness.Journal().Length
        Dim objResult As SendHarness = SendHarness.Send(NewServer("MantisBT", "/mantis"),
            Sub(ctl) SendHarness.Find(Of RadioButton)(ctl, "optSendAttach").Checked = True,
            AddressOf WrongPassword)

        Assert.False(objResult.Success)
        ' Only one login appears: the wrong password ends this send with a message containing the
        ' tracker's "Access Denied" text, and no second prompt is shown.
        Assert.Equal(New String() {"frmMantisLogin"}, objResult.Seen.ToArray())
        Assert.Contains(objResult.Messages, Function(s) s.Contains("Access Denied"))
        ' An unchanged journal length shows the failed login stored nothing.
        Assert.Equal(intLines, SendHarness.Journal().Length)
    End Sub

#End Region

#Region "DoneDone"

    <Fact>
    Public Sub DoneDone_NewIssue()
        Dim strJournal() As String = SendOK(NewServer("DoneDone", "/donedone"),
            Sub(ctl)
                SendHarness.Find(Of RadioButton)(ctl, "optSendNew").Checked = True
                SendHarness.Find(Of TextBox)(ctl, "txtComment").Text = "DoneDone screenshot"
            End Sub)

        Dim strIssue As String = NewIssue(strJournal, "DoneDone")
        AssertAttachment(strJournal, "DoneDone", strIssue)
        ' The browser address uses project 1, the project picked by the default Answer.
        AssertBrowser(TestEnvironment.ServerUrl & "/donedone/issuetracker/projects/1/issues/" & strIssue)
    End Sub

    <Fact>
    Public Sub DoneDone_AttachAsComment()
        Dim objSeen As New List(Of String)
        Dim strJournal() As String = SendOK(NewServer("DoneDone", "/donedone"),
            Sub(ctl)
                SendHarness.Find(Of RadioButton)(ctl, "optSendAttach").Checked = True
                SendHarness.Find(Of NumericUpDown)(ctl, "numAttachIssueID").Value = 1
                SendHarness.Find(Of TextBox)(ctl, "txtComment").Text = "See the screenshot"
            End Sub,
            Function(frm)
                objSeen.Add(frm.GetType().Name)
                Return Answer(frm)
            End Function)

        ' The recorded form names fix the exact dialog sequence: login, then project choice, and
        ' nothing else.
        Assert.Equal(New String() {"frmDoneDoneLogin", "frmDoneDoneSelectProject"}, objSeen.ToArray())
        ' Assert.Contains with a string item needs an exact element, so the comment line must end
        ' in an empty field after the issue number.
        Assert.Contains("DoneDone" & vbTab & "comment" & vbTab & "1" & vbTab, strJournal)
        AssertAttachment(strJournal, "DoneDone", "1")
        AssertBrowser(TestEnvironment.ServerUrl & "/donedone/issuetracker/projects/1/issues/1")
    End Sub

    <Fact>
    Public Sub DoneDone_WrongPassword_AsksAgain()
        Dim intLines As Integer = SendHarness.Journal().Length
        Dim objResult As SendHarness = SendHarness.Send(NewServer("DoneDone", "/donedone"), Nothing, AddressOf WrongPassword)

        Assert.False(objResult.Success)
        Assert.Empty(objResult.Messages)
        ' Unlike Mantis, DoneDone asks again without a message box. The second login form is the
        ' one WrongPassword cancels.
        Assert.Equal(New String() {"frmDoneDoneLogin", "frmDoneDoneLogin"}, objResult.Seen.ToArray())
        Assert.Equal(intLines, SendHarness.Journal().Length)
    End Sub

#End Region

#Region "Jira"

    <Fact>
    Public Sub Jira_NewIssue()
        Dim strProject As String = Nothing
        Dim strJournal() As String = SendOK(NewServer("JIRA", "/jira"),
            Sub(ctl)
                SendHarness.Find(Of RadioButton)(ctl, "optSendNew").Checked = True
                SendHarness.Find(Of TextBox)(ctl, "txtComment").Text = "Jira screenshot"
            End Sub,
            Function(frm)
                ' The key is read before Answer runs, so "DEMO" is the project the form had
                ' selected when it opened.
                If TypeOf frm Is frmJiraSelectNewIssueData Then strProject = CType(frm, frmJiraSelectNewIssueData).SelectedProjectKey
                Return Answer(frm)
            End Function)

        Assert.Equal("DEMO", strProject)
        Dim strKey As String = NewIssue(strJournal, "Jira")
        ' Jira keys are project key, a dash and a number, so attaching to number 1 below targets
        ' DEMO-1.
        Assert.StartsWith("DEMO-", strKey)
        AssertAttachment(strJournal, "Jira", strKey)
        AssertBrowser(TestEnvironment.ServerUrl & "/jira/browse/" & strKey)
    End Sub

    <Fact>
    Public Sub Jira_AttachToIssue()
        Dim objSeen As New List(Of String)
        Dim strJournal() As String = SendOK(NewServer("JIRA", "/jira"),
            Sub(ctl)
                SendHarness.Find(Of RadioButton)(ctl, "optSendAttach").Checked = True
                SendHarness.Find(Of NumericUpDown)(ctl, "numAttachIssueID").Value = 1
            End Sub,
            Function(frm)
                objSeen.Add(frm.GetType().Name)
                Return Answer(frm)
            End Function)

        ' Attaching still goes through the project form, because the issue key is built from the
        ' chosen project and the number.
        Assert.Equal(New String() {"frmJiraLogin", "frmJiraSelectProject"}, objSeen.ToArray())
        Assert.Single(strJournal)
        AssertAttachment(strJournal, "Jira", "DEMO-1")
        AssertBrowser(TestEnvironment.ServerUrl & "/jira/browse/DEMO-1")
    End Sub

#End Region

#Region "SpiraTest"

    ''' <summary>Attaches to the artifact of the type shown at this index of cmbType, in project 1.</summary>
    Private Shared Function SpiraTestAttach(ByVal intTypeIndex As Integer, ByVal intID As Integer) As String()
        Dim objSeen As New List(Of String)
        Dim intProjectID As Integer = 0
        Dim strJournal() As String = SendOK(NewServer("SpiraTest", "/spira"),
            Sub(ctl)
                ' The index selects the artifact type; the tests use index 0 for incidents and 1
                ' for tasks.
                SendHarness.Find(Of ComboBox)(ctl, "cmbType").SelectedIndex = intTypeIndex
                SendHarness.Find(Of NumericUpDown)(ctl, "numAttachIssueID").Value = intID
                SendHarness.Find(Of TextBox)(ctl, "txtComment").Text = "SpiraTest screenshot"
            End Sub,
            Function(frm)
                objSeen.Add(frm.GetType().Name)
                ' Here Answer runs first, so SelectedProjectID reflects the first item that Answer
                ' picked. The assertion then expects project 1.
                Dim blnAnswered As Boolean = Answer(frm)
                If TypeOf frm Is frmSpiraTestSelectProject Then intProjectID = CType(frm, frmSpiraTestSelectProject).SelectedProjectID
                Return blnAnswered
            End Function)
        Assert.Equal(1, intProjectID)
        Assert.Equal(New String() {"frmSpiraTestLogin", "frmSpiraTestSelectProject"}, objSeen.ToArray())
        Assert.Single(strJournal)
        Return strJournal
    End Function

    <Fact>
    Public Sub SpiraTest_AttachToIncident()
        ' The journal names the issue as type and number, e.g. "Incident-1".
        AssertAttachment(SpiraTestAttach(0, 1), "SpiraTest", "Incident-1")
        AssertBrowser(TestEnvironment.ServerUrl & "/spira/IncidentDetails.aspx?incidentId=1")
    End Sub

    <Fact>
    Public Sub SpiraTest_AttachToTask()
        AssertAttachment(SpiraTestAttach(1, 2), "SpiraTest", "Task-2")
        AssertBrowser(TestEnvironment.ServerUrl & "/spira/TaskDetails.aspx?taskId=2")
    End Sub

    <Fact>
    Public Sub SpiraTest_IncidentNotFound_AttachesNothing()
        ' Number 2 is a task, so no incident has it.
        Dim intLines As Integer = SendHarness.Journal().Length
        Dim objResult As SendHarness = SendHarness.Send(NewServer("SpiraTest", "/spira"),
            Sub(ctl)
                SendHarness.Find(Of ComboBox)(ctl, "cmbType").SelectedIndex = 0
                SendHarness.Find(Of NumericUpDown)(ctl, "numAttachIssueID").Value = 2
            End Sub, AddressOf Answer)

        Assert.False(objResult.Success)
        ' Assert.Single returns the only message shown, which must contain the translated text for
        ' entry 274.
        Assert.Contains(clsNLS.NLS.GetTranslation(274), Assert.Single(objResult.Messages))
        Assert.Equal(intLines, SendHarness.Journal().Length)
    End Sub

    <Fact>
    Public Sub SpiraTest_WrongPassword_AsksAgain()
        Dim intLines As Integer = SendHarness.Journal().Length
        ' Same flow as the DoneDone case: no prepare step, a second login prompt, no message box,
        ' and nothing stored.
        Dim objResult As SendHarness = SendHarness.Send(NewServer("SpiraTest", "/spira"), Nothing, AddressOf WrongPassword)

        Assert.False(objResult.Success)
        Assert.Empty(objResult.Messages)
        Assert.Equal(New String() {"frmSpiraTestLogin", "frmSpiraTestLogin"}, objResult.Seen.ToArray())
        Assert.Equal(intLines, SendHarness.Journal().Length)
    End Sub

#End Region

#Region "Elementool"

    <Fact>
    Public Sub Elementool_NewIssue_ThroughProxy()
        Dim numIssueID As NumericUpDown = Nothing
        ' The path is empty because the Elementool branch of NewServer reaches the server only
        ' through the proxy.
        Dim strJournal() As String = SendOK(NewServer("Elementool", ""),
            Sub(ctl)
                numIssueID = SendHarness.Find(Of NumericUpDown)(ctl, "numAttachIssueID")
                SendHarness.Find(Of RadioButton)(ctl, "optSendNew").Checked = True
                SendHarness.Find(Of TextBox)(ctl, "txtComment").Text = "Elementool screenshot"
            End Sub)

        Dim strIssue As String = NewIssue(strJournal, "Elementool")
        AssertAttachment(strJournal, "Elementool", strIssue)
        Assert.Equal(CDec(strIssue), numIssueID.Value)
        ' The browser gets the fixed public address, built from the login user, the account "acme"
        ' and the new issue number.
        AssertBrowser("http://www.elementool.com/Services/Common/quickview.aspx?usrname=alice&accntname=acme&issueno=" & strIssue)
    End Sub

    <Fact>
    Public Sub Elementool_AttachToIssue_ThroughProxy()
        Dim numIssueID As NumericUpDown = Nothing
        Dim strJournal() As String = SendOK(NewServer("Elementool", ""),
            Sub(ctl)
                numIssueID = SendHarness.Find(Of NumericUpDown)(ctl, "numAttachIssueID")
                SendHarness.Find(Of RadioButton)(ctl, "optSendAttach").Checked = True
                numIssueID.Value = 1
            End Sub)

        Assert.Single(strJournal)
        AssertAttachment(strJournal, "Elementool", "1")
        ' After an attach the number box keeps the issue number the test typed.
        Assert.Equal(1D, numIssueID.Value)
        AssertBrowser("http://www.elementool.com/Services/Common/quickview.aspx?usrname=alice&accntname=acme&issueno=1")
    End Sub

#End Region

End Class
