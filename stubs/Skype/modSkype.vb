' A stand-in for Skype, not the real thing. The program starts Skype as
' Skype.exe /sendto: "<file>" to send a picture; this program records that file by appending a
' line "<file path><Tab><size in bytes>" to a log file: the path in the environment variable
' RALLALIN_SKYPE_LOG, else rallalin-skype.log in the temp folder. A file that is not there is
' logged with size -1.
Module modSkype

  Public Function Main(ByVal strArgs() As String) As Integer
    Dim strLogFile As String = Environment.GetEnvironmentVariable("RALLALIN_SKYPE_LOG")
    If String.IsNullOrEmpty(strLogFile) Then strLogFile = System.IO.Path.Combine(System.IO.Path.GetTempPath, "rallalin-skype.log")

    For intIndex As Integer = 0 To strArgs.Length - 1
      If strArgs(intIndex).StartsWith("/sendto:", StringComparison.OrdinalIgnoreCase) Then
        ' The file either follows the colon directly or comes as the next argument.
        Dim strFile As String = strArgs(intIndex).Substring("/sendto:".Length)
        If strFile.Length = 0 AndAlso intIndex + 1 < strArgs.Length Then strFile = strArgs(intIndex + 1)
        Dim lngSize As Long = -1
        If System.IO.File.Exists(strFile) Then lngSize = New System.IO.FileInfo(strFile).Length
        System.IO.File.AppendAllText(strLogFile, strFile & ControlChars.Tab & lngSize & ControlChars.Lf)
      End If
    Next
    Return 0
  End Function

End Module
