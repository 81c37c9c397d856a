Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions
Imports System.Web

''' <summary>
''' Posts the screenshot form to FogBugz and keeps the reply. Sending is raised before the post
''' and Completed on the UI thread when the reply is in; GetScreenshotIndex then tells whether
''' FogBugz stored the screenshot. The form itself is shown only when it did not (for example a
''' login page), with the reply page's text.
''' </summary>
Public Class frmFogBugzSend

    Public Event Sending(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event Completed(ByVal sender As Object, ByVal e As System.EventArgs)

    ' Final address (after redirects) and body of the last reply.
    Private mstrResponseURL As String = ""
    Private mstrResponseText As String = ""

    Private Delegate Sub PostDelegate(ByVal objURI As Uri, ByVal strPostData As String)

    ''' <summary>
    ''' Posts strPostData form-encoded to strURL on a worker thread. A malformed URL throws
    ''' UriFormatException here, before Sending is raised.
    ''' </summary>
    Public Sub Navigate(ByVal strURL As String, ByVal strPostData As String)

        Dim objURI As New Uri(strURL)

        ' Completed comes back through Invoke, which needs the window handle of this still
        ' hidden form.
        If Not Me.IsHandleCreated Then Me.CreateHandle()

        RaiseEvent Sending(Me, EventArgs.Empty)

        Dim objPost As New PostDelegate(AddressOf Post)
        objPost.BeginInvoke(objURI, strPostData, Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' The screenshot index FogBugz gave the upload, from the final address or else the page;
    ''' -1 when the reply holds none.
    ''' </summary>
    Public Function GetScreenshotIndex() As Integer

        For Each strText As String In New String() {mstrResponseURL, mstrResponseText}
            Dim objMatch As Match = Regex.Match(strText, "ixScreenshot=(\d+)", RegexOptions.IgnoreCase)
            If objMatch.Success Then Return CInt(objMatch.Groups(1).Value)
        Next

        Return -1

    End Function

    ''' <summary>
    ''' Runs on the worker thread. Any failure ends as a reply without a screenshot index, whose
    ''' text (the error page or the message) the form shows.
    ''' </summary>
    Private Sub Post(ByVal objURI As Uri, ByVal strPostData As String)

        Try
            Dim objRequest As HttpWebRequest = CType(WebRequest.Create(objURI), HttpWebRequest)
            objRequest.Method = "POST"
            objRequest.ContentType = "application/x-www-form-urlencoded"

            Dim bytPostData() As Byte = System.Text.Encoding.UTF8.GetBytes(strPostData)
            objRequest.ContentLength = bytPostData.Length
            Using objStream As Stream = objRequest.GetRequestStream
                objStream.Write(bytPostData, 0, bytPostData.Length)
            End Using

            Using objResponse As WebResponse = objRequest.GetResponse
                ReadResponse(objResponse)
            End Using

        Catch ex As WebException
            If ex.Response IsNot Nothing Then
                ReadResponse(ex.Response)
            Else
                mstrResponseURL = objURI.ToString
                mstrResponseText = ex.Message
            End If
        Catch ex As Exception
            mstrResponseURL = objURI.ToString
            mstrResponseText = ex.Message
        End Try

        Me.Invoke(New MethodInvoker(AddressOf PostCompleted))

    End Sub

    Private Sub ReadResponse(ByVal objResponse As WebResponse)
        mstrResponseURL = objResponse.ResponseUri.ToString
        Using objReader As New StreamReader(objResponse.GetResponseStream)
            mstrResponseText = objReader.ReadToEnd
        End Using
    End Sub

    Private Sub PostCompleted()
        Try
            ' The page is shown as plain text: scripts and styles removed, each tag a line break,
            ' entities decoded.
            Dim strText As String = Regex.Replace(mstrResponseText, "<(script|style)[^>]*>.*?</\1>", "", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
            strText = HttpUtility.HtmlDecode(Regex.Replace(strText, "<[^>]*>", vbLf))
            Me.txtPage.Text = Regex.Replace(strText.Trim, "\s*\n\s*", vbCrLf)

            RaiseEvent Completed(Me, EventArgs.Empty)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

End Class
