' Part of the replacement server (a stand-in for the trackers' servers): Gemini, as spoken by the
' CounterSoft.Gemini stand-in library (stubs/CounterSoft.Gemini): XML POSTs to
' <URL>/webservices/gemini/<operation>, 401 for wrong credentials. Issues are seeds from the data
' file (tracker "Gemini"); comments and their files are added to them.

Public Module basGemini

    Public Function Handle(ByVal objRequest As clsRequest) As clsResponse
        Dim objDocument As New XmlDocument
        objDocument.LoadXml(objRequest.BodyText)
        Dim objRoot As XmlElement = objDocument.DocumentElement
        Dim strOperation As String = objRequest.Path.Substring(objRequest.Path.LastIndexOf("/"c) + 1)

        Dim objUser As clsUser = basState.CheckUser(objRoot.GetAttribute("UserName"), objRoot.GetAttribute("Password"))
        If objUser Is Nothing Then Return New clsResponse(401, "text/plain", "Authentication failed for user " & objRoot.GetAttribute("UserName") & ".")

        Select Case strOperation
            Case "LogIn"
                Return Reply("<UserID>" & objUser.ID & "</UserID>")
            Case "GetIssue"
                Dim objIssue As clsIssue = basState.FindIssue("Gemini", CInt(Value(objRoot, "IssueID")))
                If objIssue Is Nothing Then Return Reply("<IssueID>0</IssueID><ProjectID>0</ProjectID>")
                Return Reply("<IssueID>" & objIssue.ID & "</IssueID><ProjectID>" & objIssue.ProjectID & "</ProjectID>")
            Case "CreateComment"
                Dim objIssue As clsIssue = basState.FindIssue("Gemini", CInt(Value(objRoot, "IssueID")))
                If objIssue Is Nothing Then Return New clsResponse(404, "text/plain", "Issue " & Value(objRoot, "IssueID") & " not found.")
                basState.AddComment(objIssue, Value(objRoot, "Comment"))
                If Value(objRoot, "FileName") IsNot Nothing Then
                    basState.AttachFile(objIssue, Value(objRoot, "FileName"), Convert.FromBase64String(Value(objRoot, "FileData")))
                End If
                Return Reply("<IssueID>" & objIssue.ID & "</IssueID><CommentID>" & objIssue.Comments.Count & "</CommentID>")
        End Select
        Return New clsResponse(404, "text/plain", "Unknown operation " & strOperation)
    End Function

    Private Function Value(ByVal objRoot As XmlElement, ByVal strName As String) As String
        Dim objNode As XmlNode = objRoot.SelectSingleNode(strName)
        If objNode Is Nothing Then Return Nothing
        Return objNode.InnerText
    End Function

    Private Function Reply(ByVal strContent As String) As clsResponse
        Return New clsResponse(200, "text/xml; charset=utf-8", "<GeminiResponse>" & strContent & "</GeminiResponse>")
    End Function

End Module
