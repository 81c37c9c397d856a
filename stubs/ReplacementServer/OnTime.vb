' Part of the replacement server (a stand-in for the trackers' servers): OnTime's Defect, Feature,
' Task, Incident and Attachment services (document/literal, the security token in the body).
' Get*ById leaves the result element out when the item does not exist; GetAllIncidents answers a
' DataSet with IncidentID and IncidentNumber. The items themselves are seeds from the data file
' (tracker "OnTime", kind Defect/Feature/Task/Incident); attachments are added to them.

Public Module basOnTime

    Private Const NS As String = "http://axosoft.com/ontime/webservices/"

    Public Function Handle(ByVal objRequest As clsRequest) As clsResponse
        Dim objDocument As XmlDocument = basSoap.LoadEnvelope(objRequest)
        Dim objOperation As XmlElement = basSoap.GetOperation(objDocument)
        Dim strOperation As String = objOperation.LocalName

        Dim strToken As String = ChildText(objOperation, "securityToken")
        If strToken Is Nothing OrElse New Guid(strToken.Trim) <> basState.OnTimeSecurityToken Then
            Return basSoap.Fault("Invalid security token.")
        End If

        Select Case strOperation
            Case "GetByDefectId" : Return GetItem(strOperation, "Defect", ChildInt(objOperation, "defectId"))
            Case "GetByFeatureId" : Return GetItem(strOperation, "Feature", ChildInt(objOperation, "featureId"))
            Case "GetByTaskId" : Return GetItem(strOperation, "Task", ChildInt(objOperation, "taskId"))
            Case "GetByIncidentId" : Return GetItem(strOperation, "Incident", ChildInt(objOperation, "incidentId"))
            Case "GetAllIncidents" : Return GetAllIncidents()
            Case "AddAttachment" : Return AddAttachment(Child(objOperation, "attachment"))
        End Select
        Return basSoap.Fault("Unknown operation " & strOperation)
    End Function

    Private Function GetItem(ByVal strOperation As String, ByVal strKind As String, ByVal intID As Integer) As clsResponse
        Dim objItem As clsIssue = basState.FindIssue("OnTime", intID, strKind)
        If objItem Is Nothing Then Return basSoap.LiteralResponse(NS, strOperation, "")
        Return basSoap.LiteralResponse(NS, strOperation, "<" & strOperation & "Result>" &
            "<" & strKind & "Id>" & objItem.ID & "</" & strKind & "Id>" &
            "<Name>" & X(objItem.Title) & "</Name>" &
            "<ProjectId>" & objItem.ProjectID & "</ProjectId>" &
            "</" & strOperation & "Result>")
    End Function

    Private Function GetAllIncidents() As clsResponse
        Dim objDataSet As New DataSet("NewDataSet")
        Dim objTable As DataTable = objDataSet.Tables.Add("Table")
        objTable.Columns.Add("IncidentID", GetType(Integer))
        objTable.Columns.Add("IncidentNumber", GetType(String))
        objTable.Columns.Add("Name", GetType(String))
        objTable.Columns.Add("ProjectID", GetType(Integer))
        SyncLock basState.Lock
            For Each objItem As clsIssue In basState.Issues.Where(Function(x) x.Tracker = "OnTime" AndAlso x.Kind = "Incident")
                objTable.Rows.Add(objItem.ID, objItem.Number, objItem.Title, objItem.ProjectID)
            Next
        End SyncLock
        objDataSet.AcceptChanges()
        Return basSoap.LiteralResponse(NS, "GetAllIncidents", "<GetAllIncidentsResult>" & basSoap.DataSetXml(objDataSet) & "</GetAllIncidentsResult>")
    End Function

    Private Function AddAttachment(ByVal objAttachment As XmlElement) As clsResponse
        Dim strKind As String = ChildText(objAttachment, "SourceType")
        Dim objItem As clsIssue = basState.FindIssue("OnTime", ChildInt(objAttachment, "SourceId"), strKind)
        If objItem Is Nothing Then Return basSoap.Fault(strKind & " " & ChildInt(objAttachment, "SourceId") & " does not exist.")
        basState.AttachFile(objItem, ChildText(objAttachment, "FileName"), ChildBytes(objAttachment, "FileData"))
        Return basSoap.LiteralResponse(NS, "AddAttachment", "<AddAttachmentResult>" & AttachmentCount() & "</AddAttachmentResult>")
    End Function

    ''' <summary>The number of attachments stored on OnTime items, the last one's ID.</summary>
    Private Function AttachmentCount() As Integer
        SyncLock basState.Lock
            Return basState.Issues.Where(Function(x) x.Tracker = "OnTime").Sum(Function(x) x.Files.Count)
        End SyncLock
    End Function

End Module
