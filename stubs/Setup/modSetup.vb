' A stand-in for the RallaLin installer that the update check downloads, not the real thing. The
' replacement server serves this program's .exe as the update file; when the program starts it,
' it appends a line "<its own path><Tab><its arguments>" to a log file: the path in the
' environment variable RALLALIN_SETUP_LOG, else rallalin-setup.log in the temp folder. It installs
' nothing.
Module modSetup

  Public Function Main(ByVal strArgs() As String) As Integer
    Dim strLogFile As String = Environment.GetEnvironmentVariable("RALLALIN_SETUP_LOG")
    If String.IsNullOrEmpty(strLogFile) Then strLogFile = System.IO.Path.Combine(System.IO.Path.GetTempPath, "rallalin-setup.log")

    System.IO.File.AppendAllText(strLogFile, System.Reflection.Assembly.GetExecutingAssembly.Location & ControlChars.Tab & String.Join(" ", strArgs) & ControlChars.Lf)
    Return 0
  End Function

End Module
