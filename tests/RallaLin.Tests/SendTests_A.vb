''' <summary>
''' Send jobs of FogBugz, Gemini, BugTracker.NET, OnTime and SharpForge:
''' the editor's screenshot goes through the server's own send control in frmMain to the
''' replacement server, which stores the item and the PNG and writes its journal; the item's page
''' reaches the stand-in browser.
''' </summary>
Public Class SendTests_A

    ' data.xml <ontime securityToken>
    Private Shared ReadOnly OnTimeToken As New Guid("6f1e2d3c-4b5a-4978-8695-a4b3c2d1e0f9")

#Region "Helpers"

    ''' <summary>
    ''' A server of this type at its address on the replacement server, with no login stored.
    ''' OnTime needs a path in its URL, because the program joins "\XService.asmx" to it.
    ''' </summary>
    Private Shared Function NewServer(ByVal strType As String) As clsServer
        ' The type string picks the server class. Any type not listed, "Gemini" included, falls to
        ' Case Else. Every server gets 1 as its first argument and the type string for the next
        ' two.
        Select Case strType
            Case "FogBugz"
                ' Each address is the replacement server's base URL plus a per-tracker path, and
                ' the page URLs the tests expect are built from it.
                Return New clsFogBugzServer(1, strType, strType, TestEnvironment.ServerUrl & "/fogbugz/default.asp")
            Case "BugTracker.NET"
                Return New clsBugTrackerNetServer(1, strType, strType, TestEnvironment.ServerUrl & "/btnet", False, "", 0, False, "", "")
            Case "OnTime"
                ' OnTime receives the fixed token that matches the replacement server's data file.
                Return New clsOnTimeServer(1, strType, strType, TestEnvironment.ServerUrl & "/ontime", OnTimeToken)
            Case "SharpForge"
                Return New clsSharpForgeServer(1, strType, strType, TestEnvironment.ServerUrl & "/sharpforge", False, "", "")
            Case Else
                Return New clsGeminiServer(1, strType, strType, TestEnvironment.ServerUrl & "/gemini", False, "", 0, False, "", "")
        End Select
    End Function

    ''' <summary>
    ''' The URL is read by name at run time, because the variable is typed as the base clsServer.
    ''' </summary>
    Private Shared Function URL(ByVal objServer As clsServer) As String
        Return CStr(CallByName(objServer, "URL", CallType.Get))
    End Function

    ''' <summary>The journal lines the server wrote after the first intCount, split into fields.</summary>
    Private Shared Function JournalSince(ByVal intCount As Integer) As String()()
        ' Lines that existed before the send are skipped, using the count taken at the start of
        ' the test, so entries from earlier tests are ignored. For example, with 5 old lines and 2
        ' new ones the result holds 2 arrays. Each line is split on tabs into tracker, operation,
        ' issue and file.
        Return SendHarness.Journal().Skip(intCount).Select(Function(s) s.Split(ControlChars.Tab)).ToArray
    End Function

    ''' <summary>
    ''' Asserts one journal line; a line naming a file must have that PNG in the server's folder.
    ''' </summary>
    Private Shared Sub AssertLine(ByVal strFields() As String, ByVal strTracker As String, ByVal strOperation As String, ByVal strIssue As String)
        ' The first three fields must match exactly; the fourth, the file, is checked separately
        ' below.
        Assert.Equal(New String() {strTracker, strOperation, strIssue}, strFields.Take(3).ToArray)
        ' "new" and "comment" lines store no file, so their fourth field must be empty. Every
        ' other operation names a file beginning with tracker, issue and underscores, for example
        ' "Gemini_2_" for an attachment to issue 2.
        If strOperation = "new" OrElse strOperation = "comment" Then
            Assert.Equal("", strFields(3))
        Else
            Assert.StartsWith(strTracker & "_" & strIssue & "_", strFields(3))
            Dim bytFile() As Byte = File.ReadAllBytes(Path.Combine(TestEnvironment.ServerFiles, strFields(3)))
            ' The stored file must start with these four signature bytes. Take(4) on a shorter
            ' file yields fewer bytes, so a truncated file fails as well.
            Assert.Equal(New Byte() {&H89, &H50, &H4E, &H47}, bytFile.Take(4).ToArray)
        End If
    End Sub

    ''' <summary>Answers the login form with alice's password, the first time a wrong one.</summary>
    Private Shared Function LoginAnswer(ByVal blnWrongFirst As Boolean, ByVal objLogins As List(Of Boolean)) As Func(Of Form, Boolean)
        Return Function(frm)
                   ' Forms whose type name does not end in "Login" are declined by returning
                   ' False.
                   If Not frm.GetType().Name.EndsWith("Login") Then Return False
                   ' Each login form's ShowMessage flag is recorded in order. The count after
                   ' adding chooses the password: with blnWrongFirst, the first form (Count = 1)
                   ' gets "wrong" and every later form gets "secret".
                   objLogins.Add(CBool(CallByName(frm, "ShowMessage", CallType.Get)))
                   Return SendHarness.Login(frm, "alice", If(blnWrongFirst AndAlso objLogins.Count = 1, "wrong", "secret"))
               End Function
    End Function

#End Region

#Region "FogBugz"

    <Fact>
    Public Sub FogBugzNewCase()
        Dim objServer As clsServer = NewServer("FogBugz")
        Dim intJournal As Integer = SendHarness.Journal().Length

        Dim objResult As SendHarness = SendHarness.Send(objServer, Sub(ctl) SendHarness.Find(Of RadioButton)(ctl, "optSendNew").Checked = True)

        ' The program's messages are joined into the failure text, so a failed send shows what it
        ' reported.
        Assert.True(objResult.Success, String.Join(vbLf, objResult.Messages))
        Assert.Empty(objResult.Messages)
        Dim strLines()() As String = JournalSince(intJournal)
        Assert.Single(strLines)
        ' Passing the journal's own issue field makes AssertLine check only the tracker, the
        ' operation and the PNG file; the issue's form is checked by the pattern below.
        AssertLine(strLines(0), "FogBugz", "screenshot", strLines(0)(2))
        ' The issue is "S" followed by digits. Substring(1) drops the "S" for the page URL, so
        ' "S12" gives ixScreenshot=12.
        Assert.Matches("^S\d+$", strLines(0)(2))
        ' A new case is opened with fNewCase=1, and no case number is sent.
        Assert.True(TestEnvironment.WaitForBrowser(URL(objServer) & "?pg=pgSubmitScreenshot&ixScreenshot=" & strLines(0)(2).Substring(1) & "&fNewCase=1"))
    End Sub

    <Fact>
    Public Sub FogBugzAttach()
        Dim objServer As clsServer = NewServer("FogBugz")
        Dim intJournal As Integer = SendHarness.Journal().Length

        Dim objResult As SendHarness = SendHarness.Send(objServer,
            Sub(ctl)
                SendHarness.Find(Of RadioButton)(ctl, "optSendAttach").Checked = True
                SendHarness.Find(Of NumericUpDown)(ctl, "numAttachCaseNumber").Value = 1
            End Sub)

        Assert.True(objResult.Success, String.Join(vbLf, objResult.Messages))
        Dim strLines()() As String = JournalSince(intJournal)
        Assert.Single(strLines)
        AssertLine(strLines(0), "FogBugz", "screenshot", strLines(0)(2))
        ' Attaching to case 1 changes the page query to fNewCase=0, fReply=0 and ixBug=1.
        Assert.True(TestEnvironment.WaitForBrowser(URL(objServer) & "?pg=pgSubmitScreenshot&ixScreenshot=" & strLines(0)(2).Substring(1) & "&fNewCase=0&fReply=0&ixBug=1"))
    End Sub

#End Region

#Region "BugTracker.NET"

    <Fact>
    Public Sub BugTrackerNetNewBug()
        Dim objServer As clsServer = NewServer("BugTracker.NET")
        Dim intJournal As Integer = SendHarness.Journal().Length
        ' The control is captured during preparation so that its value can be read after the send.
        Dim numBugID As NumericUpDown = Nothing
        Dim objLogins As New List(Of Boolean)

        Dim objResult As SendHarness = SendHarness.Send(objServer,
            Sub(ctl)
                SendHarness.Find(Of RadioButton)(ctl, "optSendNew").Checked = True
                SendHarness.Find(Of TextBox)(ctl, "txtComment").Text = "Button cut off"
                numBugID = SendHarness.Find(Of NumericUpDown)(ctl, "numAttachBugID")
            End Sub, LoginAnswer(False, objLogins))

        Assert.True(objResult.Success, String.Join(vbLf, objResult.Messages))
        Assert.Empty(objResult.Messages)
        ' Exactly one login form appears, and it shows no message.
        Assert.Equal(New Boolean() {False}, objLogins.ToArray)
        Dim strLines()() As String = JournalSince(intJournal)
        ' A new bug writes two lines in order, the bug and then its attachment, both carrying the
        ' same bug number.
        Assert.Equal(2, strLines.Length)
        Dim strBug As String = strLines(0)(2)
        AssertLine(strLines(0), "BugTrackerNet", "new", strBug)
        AssertLine(strLines(1), "BugTrackerNet", "attachment", strBug)
        ' After the send, the bug-number control holds the newly created bug's number.
        Assert.Equal(CInt(strBug), CInt(numBugID.Value))
        Assert.True(TestEnvironment.WaitForBrowser(URL(objServer) & "/edit_bug.aspx?id=" & strBug))
    End Sub

    <Fact>
    Public Sub BugTrackerNetAttach()
        Dim objServer As clsServer = NewServer("BugTracker.NET")
        Dim intJournal As Integer = SendHarness.Journal().Length
        Dim objLogins As New List(Of Boolean)

        Dim objResult As SendHarness = SendHarness.Send(objServer,
            Sub(ctl)
                SendHarness.Find(Of RadioButton)(ctl, "optSendAttach").Checked = True
                SendHarness.Find(Of NumericUpDown)(ctl, "numAttachBugID").Value = 1
                SendHarness.Find(Of TextBox)(ctl, "txtComment").Text = "Still there"
            End Sub, LoginAnswer(False, objLogins))

        Assert.True(objResult.Success, String.Join(vbLf, objResult.Messages))
        Dim strLines()() As String = JournalSince(intJournal)
        Assert.Equal(2, strLines.Length)
        ' Attaching to bug 1 with a comment writes a comment line first and then the attachment
        ' line.
        AssertLine(strLines(0), "BugTrackerNet", "comment", "1")
        AssertLine(strLines(1), "BugTrackerNet", "attachment", "1")
        Assert.True(TestEnvironment.WaitForBrowser(URL(objServer) & "/edit_bug.aspx?id=1"))
    End Sub

    <Fact>
    Public Sub BugTrackerNetWrongPasswordShowsLoginAgain()
        Dim intJournal As Integer = SendHarness.Journal().Length
        Dim objLogins As New List(Of Boolean)

        Dim objResult As SendHarness = SendHarness.Send(NewServer("BugTracker.NET"),
            Sub(ctl)
                SendHarness.Find(Of RadioButton)(ctl, "optSendAttach").Checked = True
                SendHarness.Find(Of NumericUpDown)(ctl, "numAttachBugID").Value = 1
            End Sub, LoginAnswer(True, objLogins))

        ' The second login form shows its message; alice's password then goes through.
        Assert.Equal(New Boolean() {False, True}, objLogins.ToArray)
        Assert.True(objResult.Success, String.Join(vbLf, objResult.Messages))
        ' Despite the rejected first password, the send still ends with two journal lines.
        Assert.Equal(2, JournalSince(intJournal).Length)
    End Sub

#End Region

#Region "OnTime"

    ''' <summary>
    ''' No answer function is passed here, so no login form is answered.
    ''' </summary>
    <Fact>
    Public Sub OnTimeDefectAttach()
        Dim intJournal As Integer = SendHarness.Journal().Length

        Dim objResult As SendHarness = SendHarness.Send(NewServer("OnTime"),
            Sub(ctl)
                SendHarness.Find(Of RadioButton)(ctl, "optDefect").Checked = True
                SendHarness.Find(Of NumericUpDown)(ctl, "numSourceId").Value = 1
                SendHarness.Find(Of TextBox)(ctl, "txtComment").Text = "See the dialog"
            End Sub)

        Assert.True(objResult.Success, String.Join(vbLf, objResult.Messages))
        ' OnTime opens no page; the program tells of the upload in a message box.
        Assert.Single(objResult.Messages)
        ' Contains is used so that the text around translation 189 does not affect the match.
        Assert.Contains(clsNLS.NLS.GetTranslation(189), objResult.Messages(0))
        Dim strLines()() As String = JournalSince(intJournal)
        Assert.Single(strLines)
        ' The issue field combines the item kind with its number, here "Defect-1".
        AssertLine(strLines(0), "OnTime", "attachment", "Defect-1")
    End Sub

    <Fact>
    Public Sub OnTimeIncidentAttachByNumber()
        Dim intJournal As Integer = SendHarness.Journal().Length

        Dim objResult As SendHarness = SendHarness.Send(NewServer("OnTime"),
            Sub(ctl)
                SendHarness.Find(Of RadioButton)(ctl, "optIncident").Checked = True
                SendHarness.Find(Of TextBox)(ctl, "txtIncidentNumber").Text = "INC-0004"
            End Sub)

        Assert.True(objResult.Success, String.Join(vbLf, objResult.Messages))
        Dim strLines()() As String = JournalSince(intJournal)
        Assert.Single(strLines)
        ' The number typed as "INC-0004" is journaled as "Incident-4", without the prefix or
        ' leading zeros.
        AssertLine(strLines(0), "OnTime", "attachment", "Incident-4")
    End Sub

    <Fact>
    Public Sub OnTimeDefectNotFound()
        Dim intJournal As Integer = SendHarness.Journal().Length

        Dim objResult As SendHarness = SendHarness.Send(NewServer("OnTime"),
            Sub(ctl)
                SendHarness.Find(Of RadioButton)(ctl, "optDefect").Checked = True
                ' Number 999 is chosen so that the server finds no defect.
                SendHarness.Find(Of NumericUpDown)(ctl, "numSourceId").Value = 999
            End Sub)

        ' The failed lookup ends the send with one message carrying translation 186, and nothing
        ' is stored.
        Assert.False(objResult.Success)
        Assert.Single(objResult.Messages)
        Assert.Contains(clsNLS.NLS.GetTranslation(186), objResult.Messages(0))
        Assert.Empty(JournalSince(intJournal))
    End Sub

#End Region

#Region "SharpForge"

    <Fact>
    Public Sub SharpForgeNewWorkItem()
        Dim objServer As clsServer = NewServer("SharpForge")
        Dim intJournal As Integer = SendHarness.Journal().Length
        Dim numWorkItemId As NumericUpDown = Nothing
        Dim objLogins As New List(Of Boolean)
        ' The login answer is built once, outside the answer function, so its list keeps counting
        ' across every form that function passes on.
        Dim objLogin As Func(Of Form, Boolean) = LoginAnswer(False, objLogins)

        Dim objResult As SendHarness = SendHarness.Send(objServer,
            Sub(ctl)
                SendHarness.Find(Of RadioButton)(ctl, "optSendNew").Checked = True
                numWorkItemId = SendHarness.Find(Of NumericUpDown)(ctl, "numWorkItemId")
            End Sub,
            Function(frm)
                ' The project form is answered by picking the item whose ProjectCode is "WEB" from
                ' the combo box; any other form goes to the login answer.
                If TypeOf frm Is frmSharpForgeSelectProject Then
                    Dim cmbProjects As ComboBox = SendHarness.Find(Of ComboBox)(frm, "cmbProjects")
                    cmbProjects.SelectedItem = cmbProjects.Items.Cast(Of SharpForge.Projects.Projects)().First(Function(p) p.ProjectCode = "WEB")
                    frm.DialogResult = DialogResult.OK
                    Return True
                End If
                Return objLogin(frm)
            End Function)

        Assert.True(objResult.Success, String.Join(vbLf, objResult.Messages))
        Assert.Empty(objResult.Messages)
        ' Seen lists forms in the order they appeared: login first, then project selection.
        Assert.Equal(New String() {"frmSharpForgeLogin", "frmSharpForgeSelectProject"}, objResult.Seen.ToArray)
        Dim strLines()() As String = JournalSince(intJournal)
        Assert.Equal(2, strLines.Length)
        Dim strItem As String = strLines(0)(2)
        AssertLine(strLines(0), "SharpForge", "new", strItem)
        AssertLine(strLines(1), "SharpForge", "attachment", strItem)
        ' After the send, the work-item control holds the id of the new item.
        Assert.Equal(CInt(strItem), CInt(numWorkItemId.Value))
        ' The page URL contains the project code chosen in the selection form.
        Assert.True(TestEnvironment.WaitForBrowser(URL(objServer) & "/p/WEB/WorkItem/" & strItem & ".aspx"))
    End Sub

    <Fact>
    Public Sub SharpForgeAttach()
        Dim objServer As clsServer = NewServer("SharpForge")
        Dim intJournal As Integer = SendHarness.Journal().Length
        Dim objLogins As New List(Of Boolean)

        Dim objResult As SendHarness = SendHarness.Send(objServer,
            Sub(ctl)
                SendHarness.Find(Of RadioButton)(ctl, "optSendAttach").Checked = True
                SendHarness.Find(Of NumericUpDown)(ctl, "numWorkItemId").Value = 1
            End Sub, LoginAnswer(False, objLogins))

        Assert.True(objResult.Success, String.Join(vbLf, objResult.Messages))
        ' Attaching to an existing item shows only the login form, with no project selection.
        Assert.Equal(New String() {"frmSharpForgeLogin"}, objResult.Seen.ToArray)
        Dim strLines()() As String = JournalSince(intJournal)
        Assert.Single(strLines)
        AssertLine(strLines(0), "SharpForge", "attachment", "1")
        ' The server names the item's project (DEMO) in its reply.
        Assert.True(TestEnvironment.WaitForBrowser(URL(objServer) & "/p/DEMO/WorkItem/1.aspx"))
    End Sub

    <Fact>
    Public Sub SharpForgeWrongPasswordShowsLoginAgain()
        Dim intJournal As Integer = SendHarness.Journal().Length
        Dim objLogins As New List(Of Boolean)

        Dim objResult As SendHarness = SendHarness.Send(NewServer("SharpForge"),
            Sub(ctl)
                SendHarness.Find(Of RadioButton)(ctl, "optSendAttach").Checked = True
                SendHarness.Find(Of NumericUpDown)(ctl, "numWorkItemId").Value = 1
            End Sub, LoginAnswer(True, objLogins))

        ' The upload answers InvalidCredentials; the second login form shows its message.
        Assert.Equal(New Boolean() {False, True}, objLogins.ToArray)
        Assert.True(objResult.Success, String.Join(vbLf, objResult.Messages))
        ' After the retried login, exactly one attachment line is written.
        Assert.Single(JournalSince(intJournal))
    End Sub

#End Region

#Region "Gemini"

    <Fact>
    Public Sub GeminiCommentWithAttachment()
        Dim objServer As clsServer = NewServer("Gemini")
        Dim intJournal As Integer = SendHarness.Journal().Length
        Dim objLogins As New List(Of Boolean)

        Dim objResult As SendHarness = SendHarness.Send(objServer,
            Sub(ctl)
                ' No option is set for this tracker; only the issue number and the comment are
                ' filled in.
                SendHarness.Find(Of NumericUpDown)(ctl, "numIssueID").Value = 2
                SendHarness.Find(Of TextBox)(ctl, "txtComment").Text = "Layout broken"
            End Sub, LoginAnswer(False, objLogins))

        Assert.True(objResult.Success, String.Join(vbLf, objResult.Messages))
        Assert.Empty(objResult.Messages)
        Assert.Equal(New Boolean() {False}, objLogins.ToArray)
        Dim strLines()() As String = JournalSince(intJournal)
        Assert.Equal(2, strLines.Length)
        AssertLine(strLines(0), "Gemini", "comment", "2")
        AssertLine(strLines(1), "Gemini", "attachment", "2")
        ' The expected page query carries 2 for both p and i.
        Assert.True(TestEnvironment.WaitForBrowser(URL(objServer) & "/Default.aspx?p=2&i=2"))
    End Sub

    <Fact>
    Public Sub GeminiWrongPasswordAsksAgain()
        Dim intJournal As Integer = SendHarness.Journal().Length
        Dim objLogins As New List(Of Boolean)

        Dim objResult As SendHarness = SendHarness.Send(NewServer("Gemini"),
            Sub(ctl) SendHarness.Find(Of NumericUpDown)(ctl, "numIssueID").Value = 1, LoginAnswer(True, objLogins))

        ' The second login form shows its message; alice's password then goes through.
        Assert.Equal(New Boolean() {False, True}, objLogins.ToArray)
        Assert.True(objResult.Success, String.Join(vbLf, objResult.Messages))
        ' The send with a rejected first password ends with the same two lines as a send with the
        ' right one.
        Assert.Equal(2, JournalSince(intJournal).Length)
    End Sub

#End Region

End Class
