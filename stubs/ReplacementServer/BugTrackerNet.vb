' Part of the replacement server (a stand-in for the trackers' servers): BugTracker.NET's
' insert_bug.aspx. A form post with username, password, short_desc, attachment_* and, to attach,
' bugid. Replies "OK:<id>"; a wrong login or an unknown bug gets another text, which the program
' reads as a refused login.

Public Module basBugTrackerNet

    Public Function InsertBug(ByVal objRequest As clsRequest) As clsResponse
        Dim objForm As Collections.Specialized.NameValueCollection = objRequest.Form()
        Dim objUser As clsUser = basState.CheckUser(objForm("username"), objForm("password"))
        If objUser Is Nothing Then Return New clsResponse(200, "text/plain", "ERROR: invalid username or password")

        Dim objBug As clsIssue
        If Not String.IsNullOrEmpty(objForm("bugid")) Then
            objBug = basState.FindIssue("BugTrackerNet", CInt(objForm("bugid")))
            If objBug Is Nothing Then Return New clsResponse(200, "text/plain", "ERROR: bug " & objForm("bugid") & " not found")
            basState.AddComment(objBug, objForm("attachment_desc"))
        Else
            objBug = basState.NewIssue("BugTrackerNet", 0, objForm("short_desc"), objForm("attachment_desc"), objUser.Name)
        End If
        If Not String.IsNullOrEmpty(objForm("attachment")) Then
            basState.AttachFile(objBug, objForm("attachment_filename"), Convert.FromBase64String(objForm("attachment")))
        End If
        Return New clsResponse(200, "text/plain", "OK:" & objBug.ID)
    End Function

End Module
