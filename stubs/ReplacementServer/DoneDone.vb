' Part of the replacement server (a stand-in for the trackers' servers): DoneDone's
' api/DoneDone.asmx (document/literal, NS http://www.donedone.com/). Login answers false for a
' wrong login and otherwise sets a session cookie, which every later call must bring back.
' Projects, priority levels and people come from the data file; issues are created and numbered
' here, and the replies of the create and comment calls are the issue's address.

Public Module basDoneDone

    Private Const NS As String = "http://www.donedone.com/"
    Private Const COOKIE As String = "DoneDoneSession"

    Public Function Handle(ByVal objRequest As clsRequest) As clsResponse
        Dim objOperation As XmlElement = basSoap.GetOperation(basSoap.LoadEnvelope(objRequest))
        Dim strOperation As String = objOperation.LocalName

        If strOperation = "Login" Then
            Dim strName As String = ChildText(objOperation, "username_or_email")
            Dim objUser As clsUser = basState.CheckUser(strName, ChildText(objOperation, "password"))
            If objUser Is Nothing Then
                SyncLock basState.Lock
                    objUser = basState.Users.FirstOrDefault(Function(u) String.Equals(u.Email, strName, StringComparison.OrdinalIgnoreCase) AndAlso u.Password = ChildText(objOperation, "password"))
                End SyncLock
            End If
            Dim objResponse As clsResponse = basSoap.LiteralResponse(NS, strOperation, "<LoginResult>" & If(objUser Is Nothing, "false", "true") & "</LoginResult>")
            If objUser IsNot Nothing Then
                Dim strSession As String = Guid.NewGuid.ToString("N")
                SyncLock basState.Lock
                    basState.Sessions(strSession) = objUser.Name
                End SyncLock
                objResponse.Headers("Set-Cookie") = COOKIE & "=" & strSession & "; path=/"
            End If
            Return objResponse
        End If

        Dim strUserName As String = Nothing
        SyncLock basState.Lock
            basState.Sessions.TryGetValue(If(objRequest.Cookie(COOKIE), ""), strUserName)
        End SyncLock
        If strUserName Is Nothing Then Return basSoap.Fault("You must log in first.")

        Select Case strOperation
            Case "GetProjects"
                SyncLock basState.Lock
                    Return basSoap.LiteralResponse(NS, strOperation, "<GetProjectsResult>" & String.Join("", basState.Projects.Select(Function(p) "<ProjectInfo><Name>" & X(p.Name) & "</Name><ID>" & p.ID & "</ID></ProjectInfo>")) & "</GetProjectsResult>")
                End SyncLock
            Case "GetPriorityLevels"
                SyncLock basState.Lock
                    Return basSoap.LiteralResponse(NS, strOperation, "<GetPriorityLevelsResult>" & String.Join("", basState.Priorities.Select(Function(p) "<PriorityLevelInfo><Name>" & X(p.Name) & "</Name><ID>" & p.ID & "</ID></PriorityLevelInfo>")) & "</GetPriorityLevelsResult>")
                End SyncLock
            Case "GetPeopleInProject"
                If basState.FindProject(ChildInt(objOperation, "project_id")) Is Nothing Then Return basSoap.Fault("Project " & ChildInt(objOperation, "project_id") & " does not exist.")
                SyncLock basState.Lock
                    ' Once the project exists, this stub lists every user in the data file; the
                    ' project ID only decides whether a fault comes back. The real DoneDone
                    ' service lists only the people of that project.
                    Return basSoap.LiteralResponse(NS, strOperation, "<GetPeopleInProjectResult>" & String.Join("", basState.Users.Select(Function(u) "<PersonInfo><Name>" & X(u.FullName) & "</Name><ID>" & u.ID & "</ID><CompanyName>" & X(u.Company) & "</CompanyName></PersonInfo>")) & "</GetPeopleInProjectResult>")
                End SyncLock
            Case "CreateIssueForProject"
                Dim objData As XmlElement = Child(objOperation, "cbr")
                Dim objProject As clsProject = basState.FindProject(ChildInt(objData, "ProjectID"))
                If objProject Is Nothing Then Return basSoap.Fault("Project " & ChildInt(objData, "ProjectID") & " does not exist.")
                Dim objIssue As clsIssue = basState.NewIssue("DoneDone", objProject.ID, ChildText(objData, "Title"), ChildText(objData, "Description"), strUserName)
                If ChildText(objData, "RelatedFile") IsNot Nothing Then basState.AttachFile(objIssue, ChildText(objData, "RelatedFileName"), ChildBytes(objData, "RelatedFile"))
                Return basSoap.LiteralResponse(NS, strOperation, "<CreateIssueForProjectResult>" & X(IssueURL(objRequest, objIssue)) & "</CreateIssueForProjectResult>")
            Case "AddCommentToIssue"
                Dim objData As XmlElement = Child(objOperation, "actbr")
                Dim objIssue As clsIssue = basState.FindIssue("DoneDone", ChildInt(objData, "IssueID"))
                If objIssue Is Nothing OrElse objIssue.ProjectID <> ChildInt(objData, "ProjectID") Then Return basSoap.Fault("Issue " & ChildInt(objData, "IssueID") & " does not exist in project " & ChildInt(objData, "ProjectID") & ".")
                basState.AddComment(objIssue, ChildText(objData, "Description"))
                If ChildText(objData, "RelatedFile") IsNot Nothing Then basState.AttachFile(objIssue, ChildText(objData, "RelatedFileName"), ChildBytes(objData, "RelatedFile"))
                Return basSoap.LiteralResponse(NS, strOperation, "<AddCommentToIssueResult>" & X(IssueURL(objRequest, objIssue)) & "</AddCommentToIssueResult>")
        End Select
        Return basSoap.Fault("Unknown operation " & strOperation)
    End Function

    Private Function IssueURL(ByVal objRequest As clsRequest, ByVal objIssue As clsIssue) As String
        Dim strBase As String = objRequest.Path.Substring(0, objRequest.Path.ToLowerInvariant.LastIndexOf("/api/donedone.asmx"))
        Return objRequest.BaseURL & strBase & "/issuetracker/projects/" & objIssue.ProjectID & "/issues/" & objIssue.ID
    End Function

End Module
