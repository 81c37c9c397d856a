' Part of the replacement server (a stand-in for the trackers' servers): FogBugz. The program posts
' the screenshot form-encoded to the page URL (pg=pgSubmitScreenshot, base64png1..n); the server
' keeps it as screenshot N and redirects to "?pg=pgSubmitScreenshot&ixScreenshot=N", whose page
' also names ixScreenshot=N, so the send form finds the index in the final address or the body.
' The browser address the program then opens (&fNewCase=1, or &fNewCase=0&ixBug=case) files the
' screenshot as a new case or on that case.

Imports System.Web

Public Module basFogBugz

    Private mobjScreenshots As New Dictionary(Of Integer, Byte())

    Public Function IsFogBugz(ByVal objRequest As clsRequest) As Boolean
        If objRequest.Query("pg") = "pgSubmitScreenshot" Then Return True
        Return objRequest.Method = "POST" AndAlso objRequest.Form()("pg") = "pgSubmitScreenshot"
    End Function

    Public Function Handle(ByVal objRequest As clsRequest) As clsResponse
        If objRequest.Method = "POST" Then Return SubmitScreenshot(objRequest)

        Dim intScreenshot As Integer = CInt("0" & objRequest.Query("ixScreenshot"))
        Dim bytScreenshot As Byte() = Nothing
        SyncLock basState.Lock
            mobjScreenshots.TryGetValue(intScreenshot, bytScreenshot)
        End SyncLock
        If bytScreenshot Is Nothing Then Return Page(404, "Screenshot " & intScreenshot & " not found.")

        Select Case objRequest.Query("fNewCase")
            Case "1"
                Dim objCase As clsIssue = basState.NewIssue("FogBugz", 0, "Screenshot", "", "")
                basState.AttachFile(objCase, "Screenshot.png", bytScreenshot)
                Return Page(200, "Case " & objCase.ID & " was opened with screenshot ixScreenshot=" & intScreenshot & ".")
            Case "0"
                Dim objCase As clsIssue = basState.FindIssue("FogBugz", CInt("0" & objRequest.Query("ixBug")))
                If objCase Is Nothing Then Return Page(404, "Case " & objRequest.Query("ixBug") & " not found.")
                basState.AttachFile(objCase, "Screenshot.png", bytScreenshot)
                Return Page(200, "Screenshot ixScreenshot=" & intScreenshot & " was added to case " & objCase.ID & ".")
            Case Else
                Return Page(200, "Screenshot stored: <a href=""" & X(objRequest.Path) & "?pg=pgSubmitScreenshot&amp;ixScreenshot=" & intScreenshot & "&amp;fNewCase=1"">ixScreenshot=" & intScreenshot & "</a>")
        End Select
    End Function

    Private Function SubmitScreenshot(ByVal objRequest As clsRequest) As clsResponse
        Dim objForm As Collections.Specialized.NameValueCollection = objRequest.Form()
        Dim intFragments As Integer = CInt("0" & objForm("cImageFragments"))
        Dim objBase64 As New StringBuilder
        For i As Integer = 1 To intFragments
            objBase64.Append(objForm("base64png" & i))
        Next
        Dim bytScreenshot As Byte() = Convert.FromBase64String(objBase64.ToString)

        Dim intScreenshot As Integer
        SyncLock basState.Lock
            intScreenshot = 1 + mobjScreenshots.Keys.DefaultIfEmpty(0).Max
            mobjScreenshots(intScreenshot) = bytScreenshot
        End SyncLock
        basState.StoreFile("FogBugz", "S" & intScreenshot, "Screenshot.png", bytScreenshot, "screenshot")

        Dim objResponse As clsResponse = Page(302, "Screenshot stored as ixScreenshot=" & intScreenshot & ".")
        objResponse.Headers("Location") = objRequest.BaseURL & objRequest.Path & "?pg=pgSubmitScreenshot&ixScreenshot=" & intScreenshot
        Return objResponse
    End Function

    Private Function Page(ByVal intStatus As Integer, ByVal strHtml As String) As clsResponse
        Return New clsResponse(intStatus, "text/html; charset=utf-8", "<html><head><title>FogBugz</title></head><body>" & strHtml & "</body></html>")
    End Function

End Module
