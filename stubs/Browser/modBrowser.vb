' A stand-in for the default web browser, not a real browser. It records each address it is
' given by appending it as a line to a log file: the path in the environment variable
' RALLALIN_BROWSER_LOG, else rallalin-browser.log in the temp folder.
'
' "Browser.exe --register" makes it the default browser in the registry (under Mono: Mono's
' own registry of the current user), in the keys that clsHelper.GetDefaultBrowserPath reads:
' HKCU\...\UrlAssociations\http\UserChoice (Progid) -> HKCR\<Progid>\shell\open\command, and
' HKCR\http\shell\open\command. browser.sh beside this file runs it for xdg-open (BROWSER).
Module modBrowser

  Private Const PROG_ID As String = "BrowserStandInURL"

  Public Function Main(ByVal strArgs() As String) As Integer
    If strArgs.Length > 0 AndAlso strArgs(0) = "--register" Then
      Register()
      Return 0
    End If

    Dim strLogFile As String = Environment.GetEnvironmentVariable("RALLALIN_BROWSER_LOG")
    If String.IsNullOrEmpty(strLogFile) Then strLogFile = System.IO.Path.Combine(System.IO.Path.GetTempPath, "rallalin-browser.log")
    For Each strAddress As String In strArgs
      System.IO.File.AppendAllText(strLogFile, strAddress & ControlChars.Lf)
    Next
    Return 0
  End Function

  ''' <summary>
  ''' Writes the open command of this program as the handler of http addresses.
  ''' </summary>
  Private Sub Register()
    Dim strCommand As String = """" & System.Reflection.Assembly.GetExecutingAssembly.Location & """ ""%1"""
    Dim objRegKey As Microsoft.Win32.RegistryKey

    objRegKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\Shell\Associations\UrlAssociations\http\UserChoice")
    objRegKey.SetValue("Progid", PROG_ID)
    objRegKey.Close()

    objRegKey = Microsoft.Win32.Registry.ClassesRoot.CreateSubKey(PROG_ID & "\shell\open\command")
    objRegKey.SetValue("", strCommand)
    objRegKey.Close()

    objRegKey = Microsoft.Win32.Registry.ClassesRoot.CreateSubKey("http\shell\open\command")
    objRegKey.SetValue("", strCommand)
    objRegKey.Close()

    Console.WriteLine(strCommand)
  End Sub

End Module
