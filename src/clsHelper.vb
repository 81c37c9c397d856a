Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports System.Drawing.Imaging

''' <summary>
''' Groups stateless Shared helpers. Several of them catch exceptions, pass them to
''' clsGEH.ErrorHandler and then return a neutral value instead of throwing.
''' </summary>
Public Class clsHelper

  ''' <summary>
  ''' Ensure that width and height are positive
  ''' </summary>
  Public Shared Function GetAbsRect(objRect As Rectangle) As Rectangle
    Try
      Dim intLeft As Integer
      Dim intTop As Integer
      ' A negative width means X is the right edge, so the left edge is X plus Width. For example,
      ' X=10 and Width=-4 gives left 6 and width 4. Height and Y are handled the same way.
      If objRect.Width < 0 Then
        intLeft = objRect.X + objRect.Width
      Else
        intLeft = objRect.X
      End If
      If objRect.Height < 0 Then
        intTop = objRect.Y + objRect.Height
      Else
        intTop = objRect.Y
      End If
      Return New Rectangle(intLeft, intTop, Math.Abs(objRect.Width), Math.Abs(objRect.Height))
    Catch ex As Exception
      ' The Catch has no Return, so after the handler runs the function yields the default
      ' Rectangle, which is all zeros.
      clsGEH.ErrorHandler(ex)
    End Try
  End Function

  Public Shared Function GetByte(ByVal intValue As Integer) As Byte
    ' Clamps any integer into the byte range instead of overflowing: 300 gives 255, -5 gives 0,
    ' and 128 passes through.
    If intValue > 255 Then
      Return 255
    ElseIf intValue < 0 Then
      Return 0
    Else
      Return CByte(intValue)
    End If
  End Function

  Public Shared Function GetCommandLineArgName(ByVal strLineArg As String) As String
    Try
      ' Returns the text before the first "=", so "size=10" gives "size". An argument without "="
      ' comes back whole.
      Return strLineArg.Split("="c)(0)
    Catch ex As Exception
      clsGEH.ErrorHandler(ex)
      Return ""
    End Try
  End Function

  Public Shared Function GetCommandLineArgValue(ByVal strLineArg As String) As String
    Try
      ' Returns only the piece between the first and second "=", so "a=b=c" gives "b". With no
      ' "=", index 1 is out of range and the Catch returns an empty string.
      Return strLineArg.Split("="c)(1)
    Catch ex As Exception
      clsGEH.ErrorHandler(ex)
      Return ""
    End Try
  End Function

  Public Shared Function GetFormatedSize(ByVal lngBytes As Long) As String
    ' The thresholds use a strict greater-than, so exactly 1024 bytes prints as "1024 bytes". CLng
    ' rounds to the nearest whole number with halves going to even, so 1536 bytes gives "2 Kb" and
    ' 2560 bytes gives "2 Kb".
    If lngBytes > 1073741824 Then
      Return String.Format("{0} Gb", CLng(lngBytes / 1073741824))
    ElseIf lngBytes > 1048576 Then
      Return String.Format("{0} Mb", CLng(lngBytes / 1048576))
    ElseIf lngBytes > 1024 Then
      Return String.Format("{0} Kb", CLng(lngBytes / 1024))
    Else
      Return String.Format("{0} bytes", lngBytes)
    End If
  End Function

  Public Shared Function GetShortVersionString(ByVal objVersion As Version) As String
    Dim strVersion As String = objVersion.Major
    If objVersion.Minor > 0 OrElse objVersion.Build > 0 OrElse objVersion.Revision > 0 Then strVersion &= "." & objVersion.Minor
    If objVersion.Build > 0 Then strVersion &= "." & objVersion.Build
    If objVersion.Revision > 0 Then strVersion &= "." & objVersion.Revision
    Return strVersion
  End Function

  Public Shared Function GetAppVersion() As String
    ' Reports the version of the assembly that contains this class, shortened by
    ' GetShortVersionString.
    Return GetShortVersionString(System.Reflection.Assembly.GetExecutingAssembly.GetName.Version)
  End Function

  Public Shared Function GetDefaultBrowserPath() As String
    Try
      Dim strBrowserPath As String = ""
      ' Looks first at the current user's chosen handler for http links, which is stored as a
      ' ProgId under UserChoice.
      Dim objRegKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\Shell\Associations\UrlAssociations\http\UserChoice\")
      If Not IsNothing(objRegKey) Then
        Dim strBrowserClass As String = objRegKey.GetValue("Progid", "")
        objRegKey.Close()
        ' The ProgId is then resolved under HKEY_CLASSES_ROOT to the command line used to open it.
        objRegKey = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(strBrowserClass & "\shell\open\command")
        If Not IsNothing(objRegKey) Then
          strBrowserPath = objRegKey.GetValue("", "")
          objRegKey.Close()
        End If
      End If
      ' Falls back to the machine-wide http open command when the user choice gives nothing. If
      ' that key is absent, OpenSubKey returns Nothing, GetValue throws, and the Catch returns an
      ' empty string.
      If strBrowserPath.Length = 0 Then strBrowserPath = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("http\shell\open\command").GetValue("", "")
      If strBrowserPath.Length > 0 Then
        ' Strips the arguments from the command line. A quoted command yields the text between the
        ' first two quotes; an unquoted one is cut at the first space after its first character.
        If strBrowserPath.StartsWith("""") Then
          strBrowserPath = strBrowserPath.Substring(1, strBrowserPath.IndexOf("""", 1) - 1)
        Else
          If strBrowserPath.IndexOf(" ", 1) > 0 Then strBrowserPath = strBrowserPath.Substring(0, strBrowserPath.IndexOf(" ", 1))
        End If
      End If
      Return strBrowserPath
    Catch ex As Exception
      clsGEH.ErrorHandler(ex)
      Return ""
    End Try
  End Function

  Public Shared Function GetFontFamilies() As List(Of FontFamily)
    Try
      Dim objResult As New List(Of FontFamily)
      ' Keeps only families that support all four of regular, bold, italic and underline, so any
      ' style a caller picks from this list can be created.
      For Each objFontFamily As FontFamily In FontFamily.Families
        If _
            objFontFamily.IsStyleAvailable(FontStyle.Bold) AndAlso _
            objFontFamily.IsStyleAvailable(FontStyle.Regular) AndAlso _
             objFontFamily.IsStyleAvailable(FontStyle.Underline) AndAlso _
              objFontFamily.IsStyleAvailable(FontStyle.Italic) Then _
           objResult.Add(objFontFamily)
      Next
      Return objResult
    Catch ex As Exception
      clsGEH.ErrorHandler(ex)
      ' Callers get Nothing, not an empty list, when enumeration fails.
      Return Nothing
    End Try
  End Function

  Public Shared Function ImageToBase64(ByVal objImage As Image, ByVal objFormat As System.Drawing.Imaging.ImageFormat) As String
    Using objStream As New System.IO.MemoryStream
      ' The image is encoded in the requested format before Base64, so the format determines the
      ' byte size and whether transparency survives.
      objImage.Save(objStream, objFormat)
      Return System.Convert.ToBase64String(objStream.ToArray())
    End Using
  End Function

  Public Shared Function Base64ToImage(ByVal strBase64 As String) As Image
    Dim bytImage As Byte() = System.Convert.FromBase64String(strBase64)
    Dim objStream As New System.IO.MemoryStream(bytImage)
    ' The stream is not disposed here, because Image.FromStream needs its stream to stay open for
    ' the lifetime of the image.
    Return Image.FromStream(objStream)
  End Function

  ''' <summary>
  ''' Reverses Encrypt: it Base64-decodes the text, builds a decryptor from the same key and IV, and
  ''' reads the plaintext through a CryptoStream. Any failure, such as bad Base64, wrong key or bad
  ''' padding, returns an empty string without calling the error handler.
  ''' </summary>
  Public Shared Function Decrypt(ByVal strText As String) As String
    Try
      Dim objRijndael As New RijndaelManaged
      objRijndael.BlockSize = 128
      objRijndael.KeySize = 128
      Dim objMemoryStream As New IO.MemoryStream(Convert.FromBase64String(strText))
      Dim objICryptoTransform As ICryptoTransform
      Dim bytIV() As Byte
      Dim bytKey() As Byte
      GetCryptKeys(bytKey, bytIV)
      objICryptoTransform = objRijndael.CreateDecryptor(bytKey, bytIV)
      objMemoryStream.Position = 0
      Dim objCryptoStream As New CryptoStream(objMemoryStream, objICryptoTransform, CryptoStreamMode.Read)
      Dim objStreamReader As New IO.StreamReader(objCryptoStream)
      Return objStreamReader.ReadToEnd
    Catch ex As Exception
      Return ""
    End Try
  End Function

  Public Shared Function Encrypt(ByVal strText As String) As String
    Try
      Dim objRijndael As New RijndaelManaged
      objRijndael.BlockSize = 128
      objRijndael.KeySize = 128
      Dim bytText() As Byte
      Dim objMemoryStream As New IO.MemoryStream
      Dim bytIV() As Byte
      Dim bytKey() As Byte
      GetCryptKeys(bytKey, bytIV)
      ' Uses the same key and IV as Decrypt, so text encrypted here only decrypts while
      ' GetCryptKeys returns the same bytes.
      Dim objICryptoTransform As ICryptoTransform = objRijndael.CreateEncryptor(bytKey, bytIV)
      Dim objCryptoStream As New CryptoStream(objMemoryStream, objICryptoTransform, CryptoStreamMode.Write)
      Dim objStreamWriter As New IO.StreamWriter(objCryptoStream)
      objStreamWriter.Write(strText)
      objStreamWriter.Flush()
      ' FlushFinalBlock writes the last padded block. Without it, the output would be truncated
      ' and Decrypt would fail.
      objCryptoStream.FlushFinalBlock()
      ' Copies the full ciphertext from the memory stream before Base64-encoding it.
      ReDim bytText(objMemoryStream.Length - 1)
      objMemoryStream.Position = 0
      objMemoryStream.Read(bytText, 0, bytText.Length)
      Return Convert.ToBase64String(bytText)
    Catch ex As Exception
      clsGEH.ErrorHandler(ex)
      Return ""
    End Try
  End Function

  ''' <summary>
  ''' Both the key and the IV come from clsSettings.ClientID's bytes. With KeySize and BlockSize set
  ''' to 128, each must be 16 bytes long for CreateEncryptor and CreateDecryptor to accept it.
  ''' </summary>
  Private Shared Sub GetCryptKeys(ByRef bytKey() As Byte, ByRef bytIV() As Byte)
    bytKey = clsSettings.ClientID.ToByteArray
    bytIV = clsSettings.ClientID.ToByteArray
  End Sub
End Class
