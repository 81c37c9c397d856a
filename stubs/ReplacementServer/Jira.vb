' Part of the replacement server (a stand-in for the trackers' servers): Jira's
' rpc/soap/jirasoapservice-v2 (rpc/encoded; parts in0, in1...; href/multiRef parts resolved;
' replies in the NS http://localhost:8080/rpc/soap/jirasoapservice-v2 with <op>Return, beans in
' http://beans.soap.rpc.jira.atlassian.com). login answers a token, or a fault for a wrong login,
' as Jira does. Projects and issue types come from the data file; issues are created here and
' keyed <project key>-<number>.

Public Module basJira

    Private Const NS As String = "http://localhost:8080/rpc/soap/jirasoapservice-v2"
    Private Const NS_BEANS As String = "http://beans.soap.rpc.jira.atlassian.com"

    Public Function Handle(ByVal objRequest As clsRequest) As clsResponse
        Dim objOperation As XmlElement = basSoap.GetOperation(basSoap.LoadEnvelope(objRequest))
        Dim strOperation As String = objOperation.LocalName

        If strOperation = "login" Then
            Dim objUser As clsUser = basState.CheckUser(ChildText(objOperation, "in0"), ChildText(objOperation, "in1"))
            If objUser Is Nothing Then Return basSoap.Fault("com.atlassian.jira.rpc.exception.RemoteAuthenticationException: Invalid username or password.", False)
            Dim strToken As String = Guid.NewGuid.ToString("N").Substring(0, 10)
            SyncLock basState.Lock
                ' Nothing in this module removes a token from Sessions, so a login never times out
                ' here, unlike Jira, whose sessions expire.
                basState.Sessions(strToken) = objUser.Name
            End SyncLock
            Return Reply(strOperation, "<loginReturn xsi:type=""xsd:string"">" & strToken & "</loginReturn>")
        End If

        Dim strUserName As String = Nothing
        SyncLock basState.Lock
            basState.Sessions.TryGetValue(If(ChildText(objOperation, "in0"), ""), strUserName)
        End SyncLock
        If strUserName Is Nothing Then Return basSoap.Fault("com.atlassian.jira.rpc.exception.RemoteAuthenticationException: User not authenticated yet, or session timed out.")

        Select Case strOperation
            Case "getProjectsNoSchemes"
                Dim objItems As New List(Of String)
                SyncLock basState.Lock
                    ' Every project in the data file is listed whoever is logged in, unlike Jira,
                    ' which lists only the projects the user may browse.
                    For Each objProject As clsProject In basState.Projects
                        objItems.Add("<item xsi:type=""tns:RemoteProject""><id xsi:type=""xsd:string"">" & objProject.ID & "</id>" &
                            "<name xsi:type=""xsd:string"">" & X(objProject.Name) & "</name>" &
                            "<description xsi:type=""xsd:string"">" & X(objProject.Description) & "</description>" &
                            "<key xsi:type=""xsd:string"">" & X(objProject.Key) & "</key></item>")
                    Next
                End SyncLock
                Return Reply(strOperation, ArrayXml(strOperation, "tns:RemoteProject", objItems))
            Case "getIssueTypes", "getIssueTypesForProject"
                SyncLock basState.Lock
                    ' getIssueTypesForProject ignores its project argument and gives the same list
                    ' as getIssueTypes, unlike Jira, which gives the types of that project's
                    ' scheme.
                    Return Reply(strOperation, ArrayXml(strOperation, "tns:RemoteIssueType", basState.IssueTypes.Select(Function(t) "<item xsi:type=""tns:RemoteIssueType""><id xsi:type=""xsd:string"">" & t.ID & "</id><name xsi:type=""xsd:string"">" & X(t.Name) & "</name><subTask xsi:type=""xsd:boolean"">false</subTask></item>").ToList))
                End SyncLock
            Case "createIssue"
                Dim objData As XmlElement = Child(objOperation, "in1")
                Dim objProject As clsProject = basState.FindProjectByKey(ChildText(objData, "project"))
                If objProject Is Nothing Then Return basSoap.Fault("com.atlassian.jira.rpc.exception.RemoteValidationException: project " & ChildText(objData, "project") & " does not exist.")
                Dim objIssue As clsIssue = basState.NewIssue("Jira", objProject.ID, ChildText(objData, "summary"), ChildText(objData, "description"), strUserName)
                Return Reply(strOperation, "<createIssueReturn xsi:type=""tns:RemoteIssue"">" &
                    "<id xsi:type=""xsd:string"">" & (10000 + objIssue.ID) & "</id>" &
                    "<key xsi:type=""xsd:string"">" & X(basState.IssueName(objIssue)) & "</key>" &
                    "<project xsi:type=""xsd:string"">" & X(objProject.Key) & "</project>" &
                    "<type xsi:type=""xsd:string"">" & X(ChildText(objData, "type")) & "</type>" &
                    "<summary xsi:type=""xsd:string"">" & X(objIssue.Title) & "</summary>" &
                    "<description xsi:type=""xsd:string"">" & X(objIssue.Description) & "</description>" &
                    "<assignee xsi:type=""xsd:string"">" & X(ChildText(objData, "assignee")) & "</assignee>" &
                    "<reporter xsi:type=""xsd:string"">" & X(strUserName) & "</reporter>" &
                    "</createIssueReturn>")
            Case "addAttachmentsToIssue"
                Dim strKey As String = ChildText(objOperation, "in1")
                Dim objIssue As clsIssue = FindByKey(strKey)
                If objIssue Is Nothing Then Return basSoap.Fault("com.atlassian.jira.rpc.exception.RemotePermissionException: This issue does not exist or you don't have permission to view it: " & strKey)
                Dim objNames As List(Of XmlElement) = Items(Child(objOperation, "in2"))
                ' Only the first file name is used and one file is stored, unlike Jira, which adds
                ' one attachment for each name given.
                basState.AttachFile(objIssue, If(objNames.Count > 0, objNames(0).InnerText, "attachment"), ChildBytes(objOperation, "in3"))
                Return Reply(strOperation, "<addAttachmentsToIssueReturn xsi:type=""xsd:boolean"">true</addAttachmentsToIssueReturn>")
        End Select
        Return basSoap.Fault("Unknown operation " & strOperation)
    End Function

    ''' <summary>
    ''' The issue named "KEY-N", or Nothing.
    ''' </summary>
    Private Function FindByKey(ByVal strKey As String) As clsIssue
        Dim intDash As Integer = If(strKey, "").LastIndexOf("-"c)
        If intDash < 1 Then Return Nothing
        Dim objProject As clsProject = basState.FindProjectByKey(strKey.Substring(0, intDash))
        Dim intNumber As Integer
        If objProject Is Nothing OrElse Not Integer.TryParse(strKey.Substring(intDash + 1), intNumber) Then Return Nothing
        Dim objIssue As clsIssue = basState.FindIssue("Jira", intNumber)
        If objIssue Is Nothing OrElse objIssue.ProjectID <> objProject.ID Then Return Nothing
        Return objIssue
    End Function

    Private Function ArrayXml(ByVal strOperation As String, ByVal strItemType As String, ByVal objItems As List(Of String)) As String
        Return "<" & strOperation & "Return xsi:type=""soapenc:Array"" soapenc:arrayType=""" & strItemType & "[" & objItems.Count & "]"">" & String.Join("", objItems) & "</" & strOperation & "Return>"
    End Function

    Private Function Reply(ByVal strOperation As String, ByVal strContent As String) As clsResponse
        Return basSoap.EncodedResponse(NS, NS_BEANS, strOperation, strContent)
    End Function

End Module
