' Part of the replacement server (a stand-in for the trackers' servers): SharpForge's
' api/v1/Projects.asmx and api/v1/WorkItems.asmx (document/literal, NS http://tempuri.org/,
' credentials in the Access header). ValidateUser answers false and the attach calls answer
' saveFileStatus InvalidCredentials for a wrong login; projects come from the data file (their key
' is the ProjectCode); work items are created and numbered here.

Public Module basSharpForge

    Private Const NS As String = "http://tempuri.org/"

    Public Function Handle(ByVal objRequest As clsRequest) As clsResponse
        Dim objDocument As XmlDocument = basSoap.LoadEnvelope(objRequest)
        Dim objOperation As XmlElement = basSoap.GetOperation(objDocument)
        Dim objAccess As XmlElement = basSoap.GetHeader(objDocument, "Access")
        Dim objUser As clsUser = basState.CheckUser(ChildText(objAccess, "username"), ChildText(objAccess, "password"))
        Dim strOperation As String = objOperation.LocalName

        Select Case strOperation
            Case "ValidateUser"
                Return basSoap.LiteralResponse(NS, strOperation, "<ValidateUserResult>" & If(objUser Is Nothing, "false", "true") & "</ValidateUserResult>")
            Case "GetProjects"
                If objUser Is Nothing Then Return basSoap.Fault("Invalid credentials.")
                Dim objProjects As New StringBuilder
                SyncLock basState.Lock
                    For Each objProject As clsProject In basState.Projects
                        objProjects.Append("<Projects><ProjectId>" & New Guid(objProject.ID, 0, 0, New Byte(7) {}).ToString & "</ProjectId>" &
                            "<ProjectCode>" & X(objProject.Key) & "</ProjectCode><Title>" & X(objProject.Name) & "</Title>" &
                            "<Description>" & X(objProject.Description) & "</Description><IsActive>true</IsActive></Projects>")
                    Next
                End SyncLock
                Return basSoap.LiteralResponse(NS, strOperation, "<GetProjectsResult>" & objProjects.ToString & "</GetProjectsResult>")
            Case "AttachFileToNewWorkItem"
                Dim objWorkItem As XmlElement = Child(objOperation, "workItem")
                If objUser Is Nothing Then
                    Return basSoap.LiteralResponse(NS, strOperation, "<saveFileStatus>InvalidCredentials</saveFileStatus><workItem /><saveFileMessage>Invalid credentials.</saveFileMessage>")
                End If
                Dim objProject As clsProject = basState.FindProjectByKey(ChildText(objOperation, "projectCode"))
                If objProject Is Nothing Then Return basSoap.Fault("Project " & ChildText(objOperation, "projectCode") & " does not exist.")
                Dim objItem As clsIssue = basState.NewIssue("SharpForge", objProject.ID, ChildText(objWorkItem, "Summary"), ChildText(objWorkItem, "Description"), objUser.Name)
                StoreFile(objItem, Child(objOperation, "file"))
                Return basSoap.LiteralResponse(NS, strOperation, "<saveFileStatus>Success</saveFileStatus>" &
                    "<workItem><WorkItemId>" & objItem.ID & "</WorkItemId><Summary>" & X(objItem.Title) & "</Summary></workItem>" &
                    "<saveFileMessage>File saved to work item " & objItem.ID & ".</saveFileMessage>")
            Case "AttachFileToExistingWorkItem"
                If objUser Is Nothing Then
                    Return basSoap.LiteralResponse(NS, strOperation, "<saveFileStatus>InvalidCredentials</saveFileStatus><saveFileMessage>Invalid credentials.</saveFileMessage>")
                End If
                Dim objItem As clsIssue = basState.FindIssue("SharpForge", ChildInt(objOperation, "workItemId"))
                If objItem Is Nothing Then Return basSoap.Fault("Work item " & ChildInt(objOperation, "workItemId") & " does not exist.")
                StoreFile(objItem, Child(objOperation, "file"))
                Return basSoap.LiteralResponse(NS, strOperation, "<saveFileStatus>Success</saveFileStatus>" &
                    "<saveFileMessage>File saved to work item " & objItem.ID & ".</saveFileMessage>" &
                    "<projectCode>" & X(basState.FindProject(objItem.ProjectID).Key) & "</projectCode>")
        End Select
        Return basSoap.Fault("Unknown operation " & strOperation)
    End Function

    Private Sub StoreFile(ByVal objItem As clsIssue, ByVal objFile As XmlElement)
        Dim strName As String = ChildText(objFile, "DisplayName")
        If String.IsNullOrEmpty(strName) Then strName = ChildText(objFile, "FileName")
        basState.AttachFile(objItem, strName, ChildBytes(objFile, "Content"))
    End Sub

End Module
