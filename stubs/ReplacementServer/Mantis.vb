' Part of the replacement server (a stand-in for the trackers' servers): Mantis'
' api/soap/mantisconnect.php (rpc/encoded, NS http://futureware.biz/mantisconnect, result element
' "return"; href/multiRef parts resolved). Every call carries username and password; a wrong
' login is a SOAP fault, as Mantis answers. Projects, categories, priorities and severities come
' from the data file; issues are created and numbered here.

Public Module basMantis

    Private Const NS As String = "http://futureware.biz/mantisconnect"

    Public Function Handle(ByVal objRequest As clsRequest) As clsResponse
        Dim objOperation As XmlElement = basSoap.GetOperation(basSoap.LoadEnvelope(objRequest))
        Dim strOperation As String = objOperation.LocalName
        Dim objUser As clsUser = basState.CheckUser(ChildText(objOperation, "username"), ChildText(objOperation, "password"))
        If objUser Is Nothing Then Return basSoap.Fault("Access Denied", False, "soap:Client")

        Select Case strOperation
            Case "mc_projects_get_user_accessible"
                Dim objItems As New List(Of String)
                SyncLock basState.Lock
                    ' Every project is listed whoever is logged in, unlike Mantis, which returns
                    ' only the projects that user may access.
                    For Each objProject As clsProject In basState.Projects
                        objItems.Add("<item xsi:type=""tns:ProjectData""><id xsi:type=""xsd:integer"">" & objProject.ID & "</id>" &
                            "<name xsi:type=""xsd:string"">" & X(objProject.Name) & "</name>" &
                            "<enabled xsi:type=""xsd:boolean"">true</enabled>" &
                            "<description xsi:type=""xsd:string"">" & X(objProject.Description) & "</description></item>")
                    Next
                End SyncLock
                Return Reply(strOperation, ArrayXml("tns:ProjectData", objItems))
            Case "mc_project_get_categories"
                Dim objProject As clsProject = basState.FindProject(ChildInt(objOperation, "project_id"))
                If objProject Is Nothing Then Return basSoap.Fault("Project " & ChildText(objOperation, "project_id") & " does not exist.", False, "soap:Client")
                Return Reply(strOperation, ArrayXml("xsd:string", objProject.Categories.Select(Function(c) "<item xsi:type=""xsd:string"">" & X(c) & "</item>").ToList))
            Case "mc_enum_priorities"
                Return Reply(strOperation, ObjectRefs(basState.Priorities))
            Case "mc_enum_severities"
                Return Reply(strOperation, ObjectRefs(basState.Severities))
            Case "mc_issue_add"
                Dim objIssueData As XmlElement = Child(objOperation, "issue")
                Dim objProject As clsProject = basState.FindProject(ChildInt(Child(objIssueData, "project"), "id"))
                If objProject Is Nothing Then Return basSoap.Fault("Project does not exist.", False, "soap:Client")
                Dim objIssue As clsIssue = basState.NewIssue("Mantis", objProject.ID, ChildText(objIssueData, "summary"), ChildText(objIssueData, "description"), objUser.Name)
                Return Reply(strOperation, "<return xsi:type=""xsd:integer"">" & objIssue.ID & "</return>")
            Case "mc_issue_attachment_add"
                Dim objIssue As clsIssue = basState.FindIssue("Mantis", ChildInt(objOperation, "issue_id"))
                If objIssue Is Nothing Then Return basSoap.Fault("Issue #" & ChildText(objOperation, "issue_id") & " not found", False, "soap:Client")
                basState.AttachFile(objIssue, ChildText(objOperation, "name"), ChildBytes(objOperation, "content"))
                Dim intAttachments As Integer
                SyncLock basState.Lock
                    ' The answer is the number of files on all Mantis issues, whereas Mantis
                    ' returns the ID of the attachment just added.
                    intAttachments = basState.Issues.Where(Function(x) x.Tracker = "Mantis").Sum(Function(x) x.Files.Count)
                End SyncLock
                Return Reply(strOperation, "<return xsi:type=""xsd:integer"">" & intAttachments & "</return>")
        End Select
        Return basSoap.Fault("Unknown operation " & strOperation)
    End Function

    Private Function ObjectRefs(ByVal objList As List(Of clsNamedItem)) As String
        Return ArrayXml("tns:ObjectRef", objList.Select(Function(o) "<item xsi:type=""tns:ObjectRef""><id xsi:type=""xsd:integer"">" & o.ID & "</id><name xsi:type=""xsd:string"">" & X(o.Name) & "</name></item>").ToList)
    End Function

    Private Function ArrayXml(ByVal strItemType As String, ByVal objItems As List(Of String)) As String
        Return "<return xsi:type=""soapenc:Array"" soapenc:arrayType=""" & strItemType & "[" & objItems.Count & "]"">" & String.Join("", objItems) & "</return>"
    End Function

    Private Function Reply(ByVal strOperation As String, ByVal strContent As String) As clsResponse
        Return basSoap.EncodedResponse(NS, NS, strOperation, strContent)
    End Function

End Module
