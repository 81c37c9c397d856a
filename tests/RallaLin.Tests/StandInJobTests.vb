' Tests of the jobs that go through the stand-ins for outside programs: the native stand-in for
' the Windows DLLs (hotkeys, GetKeyState), the stand-in browser, Skype, the MAPI mail controls and
' the Application server. Each runs through the program's own code under Mono in Xvfb
' (MONO_IOMAP=all), as test.sh runs them. The stand-in programs Browser.exe and Skype.exe must be
' built beforehand (dotnet build stubs/Browser/Browser.vbproj, stubs/Skype/Skype.vbproj); the
' key presses need libxtst6.
Imports System.Reflection
Imports System.Runtime.InteropServices

''' <summary>
''' Where the stand-ins are and what they recorded.
''' </summary>
Public Module StandInFiles

  ''' <summary>
  ''' The checkout's root folder (the one holding src and stubs).
  ''' </summary>
  Public Function GetRootPath() As String
    Dim strPath As String = AppDomain.CurrentDomain.BaseDirectory
    Do While Not String.IsNullOrEmpty(strPath)
      If Directory.Exists(Path.Combine(strPath, "stubs")) AndAlso File.Exists(Path.Combine(strPath, "src", "RallaLin.vbproj")) Then Return strPath
      strPath = Path.GetDirectoryName(strPath.TrimEnd(Path.DirectorySeparatorChar))
    Loop
    Throw New DirectoryNotFoundException("The checkout root was not found above " & AppDomain.CurrentDomain.BaseDirectory)
  End Function

  ''' <summary>
  ''' The built stand-in program stubs/(strName)/bin/Debug/(strName).exe, else the newest one
  ''' under stubs/(strName)/bin*.
  ''' </summary>
  Public Function GetStandInExe(ByVal strName As String) As String
    Dim strFolder As String = Path.Combine(GetRootPath, "stubs", strName)
    Dim strDefault As String = Path.Combine(strFolder, "bin", "Debug", strName & ".exe")
    If File.Exists(strDefault) Then Return strDefault
    Dim strFiles As List(Of String) = Directory.GetFiles(strFolder, strName & ".exe", SearchOption.AllDirectories).Where(Function(s) s.Substring(strFolder.Length).StartsWith("/bin")).OrderByDescending(Function(s) File.GetLastWriteTimeUtc(s)).ToList
    If strFiles.Count = 0 Then Throw New FileNotFoundException("Build the stand-in first: dotnet build stubs/" & strName & "/" & strName & ".vbproj")
    Return strFiles(0)
  End Function

  ''' <summary>
  ''' The file or folder a stand-in uses: the environment variable, else its default in the temp
  ''' folder.
  ''' </summary>
  Public Function GetStandInPath(ByVal strVariable As String, ByVal strDefault As String) As String
    Dim strPath As String = Environment.GetEnvironmentVariable(strVariable)
    If String.IsNullOrEmpty(strPath) Then strPath = Path.Combine(Path.GetTempPath, strDefault)
    Return strPath
  End Function

  Public Function ReadLines(ByVal strFile As String) As String()
    If Not File.Exists(strFile) Then Return New String() {}
    Return File.ReadAllLines(strFile)
  End Function

End Module

''' <summary>
''' Presses keys on the X server through the XTest extension, as a user at the keyboard would.
''' </summary>
Public Class clsXKeyboard : Implements IDisposable

  Public Const XK_Shift_L As Integer = &HFFE1
  Public Const XK_Control_L As Integer = &HFFE3
  Public Const XK_Alt_L As Integer = &HFFE9
  Public Const XK_Print As Integer = &HFF61

  <DllImport("libX11.so.6")> _
  Private Shared Function XOpenDisplay(ByVal strName As IntPtr) As IntPtr
  End Function
  <DllImport("libX11.so.6")> _
  Private Shared Function XCloseDisplay(ByVal objDisplay As IntPtr) As Integer
  End Function
  <DllImport("libX11.so.6")> _
  Private Shared Function XKeysymToKeycode(ByVal objDisplay As IntPtr, ByVal lngKeySym As UIntPtr) As Byte
  End Function
  <DllImport("libX11.so.6")> _
  Private Shared Function XSync(ByVal objDisplay As IntPtr, ByVal intDiscard As Integer) As Integer
  End Function
  <DllImport("libX11.so.6")> _
  Private Shared Function XDefaultRootWindow(ByVal objDisplay As IntPtr) As IntPtr
  End Function
  <DllImport("libX11.so.6")> _
  Private Shared Function XSetInputFocus(ByVal objDisplay As IntPtr, ByVal objWindow As IntPtr, ByVal intRevertTo As Integer, ByVal lngTime As IntPtr) As Integer
  End Function
  <DllImport("libXtst.so.6")> _
  Private Shared Function XTestFakeKeyEvent(ByVal objDisplay As IntPtr, ByVal intKeyCode As UInteger, ByVal intIsPress As Integer, ByVal lngDelay As UIntPtr) As Integer
  End Function

  Private mobjDisplay As IntPtr

  Public Sub New()
    mobjDisplay = XOpenDisplay(IntPtr.Zero)
    If mobjDisplay = IntPtr.Zero Then Throw New InvalidOperationException("No X display (run under xvfb-run).")
  End Sub

  Public Sub SetKey(ByVal intKeySym As Integer, ByVal blnDown As Boolean)
    Dim intKeyCode As Byte = XKeysymToKeycode(mobjDisplay, New UIntPtr(CUInt(intKeySym)))
    XTestFakeKeyEvent(mobjDisplay, intKeyCode, If(blnDown, 1, 0), UIntPtr.Zero)
    XSync(mobjDisplay, 0)
  End Sub

  ''' <summary>Presses and lets go of the key.</summary>
  Public Sub Press(ByVal intKeySym As Integer)
    SetKey(intKeySym, True)
    SetKey(intKeySym, False)
  End Sub

  ''' <summary>Gives the keyboard to the root window, so no window of the program has it.</summary>
  Public Sub FocusNoWindow()
    XSetInputFocus(mobjDisplay, XDefaultRootWindow(mobjDisplay), 1, IntPtr.Zero)
    XSync(mobjDisplay, 0)
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    ' Keys pressed through XTest are let go when the connection closes.
    XCloseDisplay(mobjDisplay)
  End Sub

End Class

Public Class StandInJobTests

  Private Const WM_KEYDOWN As Integer = &H100

  ''' <summary>
  ''' A key-down reaches clsHotkey's message filter, which asks GetKeyState (the native stand-in)
  ''' for the modifiers: it must not end the program, and Shift held on the X server must count.
  ''' </summary>
  <Fact>
  Public Sub HotkeyFilter_KeyDown_AsksRealModifierState()
    Using frmOwner As New Form
      Dim objHotkey As New clsHotkey(frmOwner)
      Try
        Dim objPressed As New List(Of String)
        AddHandler objHotkey.HotKeyPressed, Sub(e As clsHotKeyEventArgs) objPressed.Add(e.Name)

        Assert.True(objHotkey.AddHotKey("TEST_SHIFT_F5", Keys.F5, enumModifiers.Shift, False))
        Assert.True(objHotkey.AddHotKey("TEST_F6", Keys.F6, enumModifiers.None, False))

        Dim objF5 As Message = Message.Create(frmOwner.Handle, WM_KEYDOWN, New IntPtr(CInt(Keys.F5)), IntPtr.Zero)
        Dim objF6 As Message = Message.Create(frmOwner.Handle, WM_KEYDOWN, New IntPtr(CInt(Keys.F6)), IntPtr.Zero)

        ' No modifier down: F6 fires, Shift+F5 does not.
        Assert.False(objHotkey.PreFilterMessage(objF5))
        objHotkey.PreFilterMessage(objF6)
        Assert.Equal(New String() {"TEST_F6"}, objPressed.ToArray)

        objPressed.Clear()
        Using objKeyboard As New clsXKeyboard
          objKeyboard.SetKey(clsXKeyboard.XK_Shift_L, True)
          objHotkey.PreFilterMessage(objF5)
          objHotkey.PreFilterMessage(objF6)
          objKeyboard.SetKey(clsXKeyboard.XK_Shift_L, False)
        End Using
        ' With Shift held, Shift+F5 fires and plain F6 no longer matches.
        Assert.Equal(New String() {"TEST_SHIFT_F5"}, objPressed.ToArray)
      Finally
        objHotkey.Dispose()
        Application.RemoveMessageFilter(objHotkey)
      End Try
    End Using
  End Sub

  ''' <summary>
  ''' The Skype send control starts the configured Skype with /sendto: and the editor's picture
  ''' as PNG.
  ''' </summary>
  <Fact>
  Public Sub SkypeSend_HandsThePngToSkype()
    Dim strLog As String = GetStandInPath("RALLALIN_SKYPE_LOG", "rallalin-skype.log")
    Dim intLines As Integer = ReadLines(strLog).Length
    clsSettings.LoadSettings()
    Dim objServer As New clsSkypeServer(0, New clsSkypeServerFactory().ServerType, "Skype", GetStandInExe("Skype"))

    Dim objResult As SendHarness = SendHarness.Send(objServer, Nothing)
    Assert.Empty(objResult.Messages)
    Assert.True(objResult.Success)
    Assert.True(DialogWatcher.WaitFor(Function() ReadLines(strLog).Length > intLines, 60), "Skype was not started")

    ' The new line: the file and its size.
    Dim strFields() As String = ReadLines(strLog)(intLines).Split(ControlChars.Tab)
    Assert.Matches("RallaLin_[0-9a-f]{32}\.png$", strFields(0))
    Assert.True(CLng(strFields(1)) > 0, "the PNG sent to Skype is empty or missing")
    Dim bytPng() As Byte = File.ReadAllBytes(strFields(0))
    Assert.Equal(New Byte() {&H89, &H50, &H4E, &H47}, bytPng.Take(4).ToArray)
  End Sub

  Private Shared Function SendMail(ByVal intFileType As enumMailClientFileType) As String
    Dim strOutbox As String = GetStandInPath("RALLALIN_OUTBOX", "rallalin-outbox")
    Dim strOld As New HashSet(Of String)
    If Directory.Exists(strOutbox) Then strOld.UnionWith(Directory.GetFiles(strOutbox, "*.eml"))
    clsSettings.LoadSettings()
    Dim objServer As New clsMailClientServer(0, New clsMailClientServerFactory().ServerType, "Mail Client", intFileType)

    Dim objResult As SendHarness = SendHarness.Send(objServer, Nothing)
    Dim objNew As Func(Of String()) = Function() If(Directory.Exists(strOutbox), Directory.GetFiles(strOutbox, "*.eml").Where(Function(s) Not strOld.Contains(s)).ToArray, New String() {})
    Assert.True(DialogWatcher.WaitFor(Function() objNew().Length > 0, 60), "no mail in the outbox")
    ' The worker ends with SendComplete on the UI thread; a failure would show a message.
    Assert.Empty(objResult.Messages)
    Assert.True(objResult.Success)
    Assert.Single(objNew())
    Return File.ReadAllText(objNew()(0))
  End Function

  ''' <summary>
  ''' The attachment part of a mail: its content type line and its decoded bytes.
  ''' </summary>
  Private Shared Function GetAttachment(ByVal strMail As String, ByRef strContentType As String) As Byte()
    Dim intStart As Integer = strMail.IndexOf("Content-Disposition: attachment;")
    Assert.True(intStart > 0, "the mail has no attachment")
    Dim intTypeStart As Integer = strMail.LastIndexOf("Content-Type: ", intStart)
    strContentType = strMail.Substring(intTypeStart, strMail.IndexOf(ControlChars.Cr, intTypeStart) - intTypeStart)
    Dim intData As Integer = strMail.IndexOf(vbCrLf & vbCrLf, intStart) + 4
    Dim strData As String = strMail.Substring(intData, strMail.IndexOf("--", intData) - intData)
    Return Convert.FromBase64String(strData)
  End Function

  <Fact>
  Public Sub MailClientSend_PutsPngMailInOutbox()
    Dim strMail As String = SendMail(enumMailClientFileType.PNG)
    Assert.Contains("MIME-Version: 1.0", strMail)
    Assert.Contains("Content-Type: multipart/mixed;", strMail)
    Dim strContentType As String = ""
    Dim bytData() As Byte = GetAttachment(strMail, strContentType)
    Assert.Matches("^Content-Type: image/png; name=""RallaLin_[0-9a-f]{32}\.png""$", strContentType)
    Assert.Equal(New Byte() {&H89, &H50, &H4E, &H47}, bytData.Take(4).ToArray)
    Using objImage As Image = Image.FromStream(New MemoryStream(bytData))
      Assert.True(objImage.Width > 0 AndAlso objImage.Height > 0)
    End Using
  End Sub

  <Fact>
  Public Sub MailClientSend_PutsJpegMailInOutbox()
    Dim strMail As String = SendMail(enumMailClientFileType.JPEG)
    Dim strContentType As String = ""
    Dim bytData() As Byte = GetAttachment(strMail, strContentType)
    Assert.Matches("^Content-Type: image/jpeg; name=""RallaLin_[0-9a-f]{32}\.jpeg""$", strContentType)
    Assert.Equal(New Byte() {&HFF, &HD8}, bytData.Take(2).ToArray)
  End Sub

  ''' <summary>
  ''' The Application server runs its command with {FILE} replaced by the saved picture.
  ''' </summary>
  <Fact>
  Public Sub ApplicationSend_RunsCommandWithFile()
    Dim strTarget As String = Path.Combine(Path.GetTempPath, "rallalin-test-app-" & Guid.NewGuid.ToString("N") & ".png")
    Try
      clsSettings.LoadSettings()
      Dim objServer As New clsApplicationServer(0, New clsApplicationServerFactory().ServerType, "Copy", "cp {FILE} " & strTarget)
      Dim objResult As SendHarness = SendHarness.Send(objServer, Nothing)
      Assert.Empty(objResult.Messages)
      Assert.True(objResult.Success)
      Assert.True(DialogWatcher.WaitFor(Function() File.Exists(strTarget) AndAlso New FileInfo(strTarget).Length > 0, 60), "the command did not get the file")
      DialogWatcher.WaitFor(Function() False, 1)
      Dim bytPng() As Byte = File.ReadAllBytes(strTarget)
      Assert.Equal(New Byte() {&H89, &H50, &H4E, &H47}, bytPng.Take(4).ToArray)
    Finally
      If File.Exists(strTarget) Then File.Delete(strTarget)
    End Try
  End Sub

End Class
