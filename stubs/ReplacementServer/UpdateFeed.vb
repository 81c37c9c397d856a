' Part of the replacement server (a stand-in for the update feed, not the real one). GET /update
' (the program appends "?version=...&clientid=...") answers the feed clsUpdate reads:
' <update><version value=".."/><url value=".."/><filename value=".."/></update>, with the version
' and file name from the data file and the URL pointing at /update/<file name> here, which serves
' the stand-in installer (stubs/Setup), copied beside this server by its build.

Public Module basUpdateFeed

    Public Function Feed(ByVal objRequest As clsRequest) As clsResponse
        Return New clsResponse(200, "text/xml; charset=utf-8", "<?xml version=""1.0"" encoding=""utf-8""?>" &
            "<update><version value=""" & X(basState.UpdateVersion) & """ />" &
            "<url value=""" & X(objRequest.BaseURL & "/update/" & Uri.EscapeDataString(basState.UpdateFileName)) & """ />" &
            "<filename value=""" & X(basState.UpdateFileName) & """ /></update>")
    End Function

    Public Function Download(ByVal objRequest As clsRequest) As clsResponse
        Dim strFileName As String = Uri.UnescapeDataString(objRequest.Path.Substring(objRequest.Path.LastIndexOf("/"c) + 1))
        If strFileName <> basState.UpdateFileName Then Return New clsResponse(404, "text/plain", "not found: " & strFileName)
        basState.Journal("Update", "download", basState.UpdateVersion, strFileName)
        Return New clsResponse With {.ContentType = "application/octet-stream",
            .Body = File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Setup.exe"))}
    End Function

End Module
