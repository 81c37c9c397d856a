' Part of the replacement server (a stand-in for the trackers' servers): SpiraTest's
' Services/Import.asmx (document/literal, NS http://www.inflectra.com/SpiraTest/Services/v1.5.2/).
' Authenticate answers false for a wrong login and otherwise sets a session cookie; the project
' chosen with ConnectToProject is kept with it. Projects come from the data file, as do the
' artifacts (tracker "SpiraTest", kind Incident, Task, Requirement...), to which attachments are
' added.

Public Module basSpiraTest

    Private Const NS As String = "http://www.inflectra.com/SpiraTest/Services/v1.5.2/"
    Private Const COOKIE As String = "ASP.NET_SessionId"

    ''' <summary>The artifact type numbers the program sends, in order from 1.</summary>
    Private ReadOnly mstrArtifactTypes As String() = {"", "Requirement", "TestCase", "Incident", "Release", "TestRun", "Task", "TestStep", "TestSet"}

    Public Function Handle(ByVal objRequest As clsRequest) As clsResponse
        Dim objOperation As XmlElement = basSoap.GetOperation(basSoap.LoadEnvelope(objRequest))
        Dim strOperation As String = objOperation.LocalName

        If strOperation = "Authenticate" Then
            Dim objUser As clsUser = basState.CheckUser(ChildText(objOperation, "userName"), ChildText(objOperation, "password"))
            Dim objResponse As clsResponse = basSoap.LiteralResponse(NS, strOperation, "<AuthenticateResult>" & If(objUser Is Nothing, "false", "true") & "</AuthenticateResult>")
            If objUser IsNot Nothing Then
                Dim strSession As String = Guid.NewGuid.ToString("N")
                SyncLock basState.Lock
                    basState.Sessions(strSession) = objUser.Name
                End SyncLock
                objResponse.Headers("Set-Cookie") = COOKIE & "=" & strSession & "; path=/"
            End If
            Return objResponse
        End If

        Dim strSession2 As String = If(objRequest.Cookie(COOKIE), "")
        Dim strUserName As String = Nothing
        Dim intProjectID As Integer = 0
        SyncLock basState.Lock
            basState.Sessions.TryGetValue(strSession2, strUserName)
            basState.SessionProjects.TryGetValue(strSession2, intProjectID)
        End SyncLock
        If strUserName Is Nothing Then Return basSoap.Fault("Session Not Authenticated")

        Select Case strOperation
            Case "RetrieveProjectList"
                Dim objDataSet As New DataSet("ProjectData")
                objDataSet.Namespace = "http://www.inflectra.com/SpiraTest/DataSets/ProjectDataSet.xsd"
                Dim objTable As DataTable = objDataSet.Tables.Add("Project")
                objTable.Columns.Add("ProjectId", GetType(Integer))
                objTable.Columns.Add("Name", GetType(String))
                objTable.Columns.Add("Description", GetType(String))
                objTable.Columns.Add("Website", GetType(String))
                objTable.Columns.Add("CreationDate", GetType(Date))
                objTable.Columns.Add("ActiveYn", GetType(String))
                SyncLock basState.Lock
                    For Each objProject As clsProject In basState.Projects
                        ' Every project gets an empty Website, the same fixed creation date and
                        ' ActiveYn Y, where a real server reports each project's own stored
                        ' values.
                        objTable.Rows.Add(objProject.ID, objProject.Name, objProject.Description, "", New Date(2008, 1, 1), "Y")
                    Next
                End SyncLock
                objDataSet.AcceptChanges()
                Return basSoap.LiteralResponse(NS, strOperation, "<RetrieveProjectListResult>" & basSoap.DataSetXml(objDataSet) & "</RetrieveProjectListResult>")
            Case "ConnectToProject"
                Dim objProject As clsProject = basState.FindProject(ChildInt(objOperation, "projectId"))
                If objProject IsNot Nothing Then
                    SyncLock basState.Lock
                        basState.SessionProjects(strSession2) = objProject.ID
                    End SyncLock
                End If
                Return basSoap.LiteralResponse(NS, strOperation, "<ConnectToProjectResult>" & If(objProject Is Nothing, "false", "true") & "</ConnectToProjectResult>")
            Case "RetrieveIncidentById"
                ' Finds only an incident of the connected project.
                Dim intID As Integer = ChildInt(objOperation, "incidentId")
                Dim objArtifact As clsIssue = basState.FindIssue("SpiraTest", intID, "Incident")
                If objArtifact Is Nothing OrElse objArtifact.ProjectID <> intProjectID Then Return basSoap.Fault("The artifact " & intID & " could not be found in the current project.")
                Dim objDataSet As New DataSet("IncidentData")
                objDataSet.Namespace = "http://www.inflectra.com/SpiraTest/DataSets/IncidentDataSet.xsd"
                Dim objTable As DataTable = objDataSet.Tables.Add("Incident")
                objTable.Columns.Add("IncidentId", GetType(Integer))
                objTable.Columns.Add("ProjectId", GetType(Integer))
                objTable.Columns.Add("Name", GetType(String))
                ' The incident row carries only its ID, project and name, fewer columns than a
                ' real server's incident data set holds.
                objTable.Rows.Add(objArtifact.ID, objArtifact.ProjectID, objArtifact.Title)
                objDataSet.AcceptChanges()
                Return basSoap.LiteralResponse(NS, strOperation, "<RetrieveIncidentByIdResult>" & basSoap.DataSetXml(objDataSet) & "</RetrieveIncidentByIdResult>")
            Case "AddAttachment"
                Dim intType As Integer = ChildInt(objOperation, "artifactTypeId")
                Dim strKind As String = If(intType > 0 AndAlso intType < mstrArtifactTypes.Length, mstrArtifactTypes(intType), "?")
                Dim objArtifact As clsIssue = basState.FindIssue("SpiraTest", ChildInt(objOperation, "artifactId"), strKind)
                If objArtifact Is Nothing OrElse objArtifact.ProjectID <> intProjectID Then Return basSoap.Fault(strKind & " " & ChildInt(objOperation, "artifactId") & " could not be found in the current project.")
                basState.AttachFile(objArtifact, ChildText(objOperation, "filename"), ChildBytes(objOperation, "binaryData"))
                Dim intAttachments As Integer
                SyncLock basState.Lock
                    intAttachments = basState.Issues.Where(Function(x) x.Tracker = "SpiraTest").Sum(Function(x) x.Files.Count)
                End SyncLock
                Return basSoap.LiteralResponse(NS, strOperation, "<AddAttachmentResult>" & intAttachments & "</AddAttachmentResult>")
            Case "Disconnect"
                SyncLock basState.Lock
                    basState.SessionProjects.Remove(strSession2)
                End SyncLock
                Return basSoap.LiteralResponse(NS, strOperation, "")
        End Select
        Return basSoap.Fault("Unknown operation " & strOperation)
    End Function

End Module
