' Opens web pages and a new mail message through the shell, builds a prefilled bug-report link
' from an exception, and finds the update address. Each shell launch swallows every error, so a
' missing browser or mail handler does nothing visible. The update address comes from a registry
' value under the local machine key, or from the built-in constant when that key or value is
' absent. GetClientParameter adds the app version and client ID to the release-notes, help and
' donate pages.
Option Strict On

Imports Microsoft.Win32
Imports System.Web

Imports CounterSoft.Gemini.Commons

Public Module basGlobal

    Public Const HOMEPAGE_URL As String = "http://www.vendor-product.example"
    Public Const MAIL As String = "mail@vendor-product.example"

    Private Const UPDATE_URL As String = "http://www.vendor-product.example/update.php5" ' Key: HKEY_LOCAL_MACHINE\SOFTWARE\RallaLin Value: UpdateURL
    Public Const RELEASE_NOTES_URL As String = "http://www.vendor-product.example/releasenotes.php5"
    Public Const HELP_URL As String = "http://www.vendor-product.example/help.php5"
    Public Const SUBMIT_BUG_URL As String = "https://tracker.vendor-product.example/default.asp?pg=pgPublicEdit"
    Public Const DONATE_URL As String = "http://www.vendor-product.example/donate.php5"

    ''' <summary>
    ''' GetClientParameter starts with "?", so the base address must not carry a query string of its
    ''' own.
    ''' </summary>
    Public Sub ShowOnlineReleaseNotes()
        Try
            System.Diagnostics.Process.Start(RELEASE_NOTES_URL & GetClientParameter)
        Catch
        End Try
    End Sub

    Public Sub ShowOnlineHelp()
        Try
            System.Diagnostics.Process.Start(HELP_URL & GetClientParameter)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The homepage is opened without the client parameter.
    ''' </summary>
    Public Sub ShowHomepage()
        Try
            System.Diagnostics.Process.Start(HOMEPAGE_URL)
        Catch
        End Try
    End Sub

    Public Sub SendMail()
        Try
            System.Diagnostics.Process.Start("mailto:" & MAIL & "?subject=RallaLin " & clsHelper.GetAppVersion)
        Catch
        End Try
    End Sub

    Public Sub SubmitBugOnline(ByVal objException As Exception)
        Try

            Dim strURL As String

            ' The title starts as a single space, so with no exception UrlEncode sends it as
            ' "sTitle=+".
            Dim strTitle As String = " "
            Dim strEvent As String = "Dear RallaLin user, to fix the reported bug as fast as possible please provide in this textbox detailed information about the bug."

            ' With no exception, only the request for details goes into the event text.
            If Not IsNothing(objException) Then
                strTitle = objException.GetType.ToString & ": " & objException.Message
                strEvent &= vbCrLf & vbCrLf & vbCrLf & "-----------------------------------" & vbCrLf & objException.GetType.ToString & vbCrLf & vbCrLf & objException.Message & vbCrLf & vbCrLf & objException.StackTrace
            End If

            ' Every value is UrlEncoded, so line breaks, ampersands and spaces in the message or
            ' stack trace become query text: a CRLF becomes "%0d%0a" and a space becomes "+".
            strURL = "https://tracker.vendor-product.example/default.asp?pg=pgPublicEdit&sVersion=" & HttpUtility.UrlEncode(clsHelper.GetAppVersion) _
                & "&sComputer=" & HttpUtility.UrlEncode(My.Computer.Info.OSFullName) _
                & "&sTitle=" & HttpUtility.UrlEncode(strTitle) _
                & "&sEvent=" & HttpUtility.UrlEncode(strEvent)

            System.Diagnostics.Process.Start(strURL)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The key is opened read-only. A missing value falls back through GetValue's default. If any
    ''' step throws, the error goes to the handler and the function returns Nothing.
    ''' </summary>
    Public Function GetUpdateURL() As String
        Try
            Dim objRegKey As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\RallaLin", False)
            Dim strUpdateURL As String

            If Not IsNothing(objRegKey) Then
                strUpdateURL = CStr(objRegKey.GetValue("UpdateURL", UPDATE_URL))
                objRegKey.Close()
            Else
                strUpdateURL = UPDATE_URL
            End If

            Return strUpdateURL
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try

    End Function

    Public Sub ShowDonateForm()
        Try
            System.Diagnostics.Process.Start(DONATE_URL & GetClientParameter)
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' The result looks like "?version=&lt;app version&gt;&amp;clientid=&lt;client ID&gt;". On
    ''' failure it returns an empty string, so callers open just the base address.
    ''' </summary>
    Public Function GetClientParameter() As String
        Try
            Return "?version=" & clsHelper.GetAppVersion & "&clientid=" & clsSettings.ClientID.ToString
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
            Return ""
        End Try
    End Function

End Module
