' Sends an image with a comment to a BugTrackerNet server, either as a new bug or as an attachment
' to an existing bug number. On a Send click, the form values are read on the UI thread and the
' upload starts on a thread-pool thread through the delegate's BeginInvoke. The worker posts to
' insert_bug.aspx and, when needed, asks for credentials through Login, which is marshalled back
' to the UI thread. It then opens the bug in the default browser. Results wait in shared fields
' until SendComplete reads them on the UI thread.
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Web

Public Class uctlBugTrackerNetServerControl

    Private Delegate Function LoginDelegate(ByVal blnShowMessage As Boolean, ByVal objServer As clsBugTrackerNetServer) As Boolean
    Private Delegate Sub SendCompleteDelegate()
    Private Delegate Sub SendDelegate(ByVal objImage As Image, ByVal objServer As clsBugTrackerNetServer, ByVal intSendType As enumSendType, ByVal intBugID As Integer, ByVal strComment As String)

    Dim mobjSend As SendDelegate
    Dim mobjSendCallback As AsyncCallback
    Dim mobjSendComplete As SendCompleteDelegate
    Dim mobjLogin As LoginDelegate

    ''' <summary>
    ''' These fields carry results from the worker to SendComplete and credentials between Send and
    ''' Login, so a second send running at the same time would overwrite them.
    ''' </summary>
    Dim mblnSendSuccess As Boolean
    Dim mblnShowMessage As Boolean
    Dim mstrSendMessage As String
    Dim mstrUserName As String
    Dim mstrPassword As String
    Dim mblnRememberUser As Boolean
    Dim mintReturnBugID As Integer

    Private Enum enumSendType
        NewBug = 1
        AttachToBug = 2
    End Enum

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Translate form
        clsNLS.NLS.Translate(Me)


        ' AddressOf picks the five-argument Send overload, because only that one matches
        ' SendDelegate's signature.
        mobjSend = New SendDelegate(AddressOf Send)
        mobjSendCallback = New AsyncCallback(AddressOf SendCallback)
        mobjSendComplete = New SendCompleteDelegate(AddressOf SendComplete)
        mobjLogin = New LoginDelegate(AddressOf Login)

    End Sub

    ''' <summary>
    ''' Entering the bug number box selects the attach option, and selecting that option moves focus
    ''' to the box, so either control leads to the same state.
    ''' </summary>
    Private Sub txtAttachBugID_Enter(sender As Object, e As System.EventArgs) Handles numAttachBugID.Enter
        Try

            optSendAttach.Checked = True

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub optSubmitAttach_CheckedChanged(sender As Object, e As System.EventArgs) Handles optSendAttach.CheckedChanged
        Try

            If optSendAttach.Checked Then
                numAttachBugID.Focus()
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdSend_Click(sender As Object, e As System.EventArgs) Handles cmdSend.Click
        Try
            Send()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub Send()
        Try

            Dim objServer As clsBugTrackerNetServer = Server

            RaiseBeginSending(objServer.ServerName)
            RaiseShowProgress(objServer.URL)

            Dim intSendType As enumSendType
            If optSendNew.Checked Then
                intSendType = enumSendType.NewBug
            Else
                intSendType = enumSendType.AttachToBug
            End If

            ' Form values are read here on the UI thread and handed to the worker as arguments.
            ' SendCallback runs once the worker finishes.
            mobjSend.BeginInvoke(GetImage, objServer, intSendType, CInt(numAttachBugID.Value), txtComment.Text, mobjSendCallback, Nothing)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub Send(ByVal objImage As Image, ByVal objServer As clsBugTrackerNetServer, ByVal intSendType As enumSendType, ByVal intBugID As Integer, ByVal strComment As String)

        Dim blnLogin As Boolean
        Dim blnSuccess As Boolean
        Dim strBrowserPath As String
        Dim strBaseedImage As String
        Dim strData As String
        Dim strBugTitle As String

        Try

            ' Encoded once, before the loop, because every retry sends the same image text.
            strBaseedImage = HttpUtility.UrlEncode(clsHelper.ImageToBase64(objImage, ImageFormat.Png))

            blnLogin = False
            blnSuccess = False

            ' Saved credentials seed the first attempt and turn remembering on; without them,
            ' Login starts with empty fields and remembering off.
            If objServer.UseLoginUser Then
                mblnRememberUser = True
                mstrUserName = objServer.UserName
                mstrPassword = objServer.Password
            Else
                mblnRememberUser = False
                mstrUserName = ""
                mstrPassword = ""
            End If

            ' Each pass is one upload attempt. blnSuccess is set after the first pass whatever its
            ' outcome, so only that pass can use the saved credentials without asking. Every later
            ' pass, and a first pass with no saved credentials, prompts through Login.
            While True

                If Not blnSuccess AndAlso objServer.UseLoginUser Then
                    mstrUserName = objServer.UserName
                    mstrPassword = objServer.Password
                Else
                    ' Invoke runs the dialog on the UI thread. A cancelled prompt ends the send,
                    ' and Finally still disposes the image.
                    If Not CBool(Invoke(mobjLogin, blnLogin, objServer)) Then
                        Exit Sub
                    End If
                End If

                ' A non-blank comment becomes the title of a new bug. Attachments, and new bugs
                ' without a comment, get the placeholder title, while the comment still goes in
                ' attachment_desc.
                If intSendType = enumSendType.NewBug AndAlso Not IsNothing(strComment) AndAlso strComment.Trim.Length <> 0 Then
                    strBugTitle = strComment
                Else
                    strBugTitle = "[NO TITLE]"
                End If

                strData = "username=" & HttpUtility.UrlEncode(mstrUserName) &
                            "&password=" & HttpUtility.UrlEncode(mstrPassword) &
                            "&short_desc=" & HttpUtility.UrlEncode(strBugTitle) &
                            "&attachment_content_type=image/x-png" &
                            "&attachment_filename=" & clsNLS.NLS.GetTranslation(154) & ".png" &
                            "&attachment_desc=" & HttpUtility.UrlEncode(strComment) &
                            "&attachment=" & strBaseedImage
                If intSendType = enumSendType.AttachToBug Then
                    strData = strData & "&bugid=" & intBugID.ToString
                End If

                Dim request As HttpWebRequest = HttpWebRequest.Create(objServer.URL + "/insert_bug.aspx")
                request.ContentType = "application/x-www-form-urlencoded"
                request.Method = "POST"

                ' Proxy
                If objServer.UseProxy Then
                    request.Proxy = New WebProxy(objServer.ProxyAddress, objServer.ProxyPort)
                End If

                Dim byteData() As Byte
                byteData = New UTF8Encoding().GetBytes(strData)
                request.ContentLength = byteData.Length

                Try
                    Using dataStream As Stream = request.GetRequestStream
                        dataStream.Write(byteData, 0, byteData.Length)
                        dataStream.Close()
                    End Using

                    ' Get response
                    Dim response As HttpWebResponse = request.GetResponse
                    If response.StatusCode = HttpStatusCode.OK Then
                        Dim strResponse As String
                        Using dataStream As Stream = response.GetResponseStream()
                            Using reader As New StreamReader(dataStream)
                                strResponse = reader.ReadToEnd()
                            End Using
                        End Using

                        ' A reply starting with "ok" in any case counts as success, and the bug
                        ' number is read from the fourth character on, so "OK:42" gives 42. Any
                        ' other reply, a non-OK status, or a number CInt cannot convert falls
                        ' through to a new pass with a login prompt.
                        If strResponse.ToLower.StartsWith("ok") Then
                            intBugID = CInt(strResponse.Substring(3))
                            mintReturnBugID = intBugID

                            ' Credentials are stored only after a successful upload. With
                            ' remembering off, UseLoginUser is cleared so the next send prompts
                            ' again, and SaveSettings persists the change.
                            objServer.UseLoginUser = mblnRememberUser
                            If mblnRememberUser Then
                                objServer.UserName = mstrUserName
                                objServer.Password = mstrPassword
                            End If

                            clsSettings.SaveSettings()
                            Exit While
                        End If
                    End If

                Catch ex1 As WebException
                    ' A transport failure ends the send at once instead of asking for another
                    ' login.
                    mblnSendSuccess = False
                    mblnShowMessage = True
                    mstrSendMessage = clsNLS.NLS.GetTranslation(139) & ControlChars.CrLf & ControlChars.CrLf & clsNLS.NLS.GetTranslation(166)
                    Exit Sub
                Catch ex1 As Exception
                End Try

                ' Reached after any failed attempt, so the next prompt shows its message and
                ' starts with an empty password.
                blnLogin = True

                ' Erase password
                mstrPassword = ""

                blnSuccess = True

            End While

            ' Open in browser
            strBrowserPath = clsHelper.GetDefaultBrowserPath
            ' Without a browser the send is reported as failed, even though the server already
            ' holds the bug.
            If File.Exists(strBrowserPath) Then
                Dim strUrl As String = objServer.URL + "/edit_bug.aspx?id=" & intBugID.ToString
                Using objBrowserProcess As Process = Process.Start(strBrowserPath, strUrl)
                End Using
            Else
                mblnSendSuccess = False
                mblnShowMessage = True
                mstrSendMessage = clsNLS.NLS.GetTranslation(210) & ControlChars.CrLf & ControlChars.CrLf & clsNLS.NLS.GetTranslation(142)
                Exit Sub
            End If

            mblnShowMessage = False
            mblnSendSuccess = True

        Catch ex1 As UriFormatException
            mblnSendSuccess = False
            mblnShowMessage = True
            mstrSendMessage = clsNLS.NLS.GetTranslation(139) & ControlChars.CrLf & ControlChars.CrLf & clsNLS.NLS.GetTranslation(140)
        Catch ex As Exception
            mblnSendSuccess = False
            mblnShowMessage = True
            mstrSendMessage = clsNLS.NLS.GetTranslation(139) & ControlChars.CrLf & ControlChars.CrLf & ex.Message & ControlChars.CrLf & ControlChars.CrLf & ex.StackTrace
        Finally
            ' Runs on every exit, including each early Exit Sub, so the worker always disposes the
            ' image it was given.
            If objImage IsNot Nothing Then objImage.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Shows the login dialog filled with the current credentials and remember flag, hiding the
    ''' progress display while it is open. A cancel leaves no message to show. On OK, the values
    ''' entered replace the fields Send uses and progress is shown again.
    ''' </summary>
    Private Function Login(ByVal blnShowMessage As Boolean, ByVal objServer As clsBugTrackerNetServer) As Boolean
        Try

            Using objForm As New frmBugTrackerNetLogin

                objForm.ShowMessage = blnShowMessage
                objForm.UserName = mstrUserName
                objForm.Password = mstrPassword
                objForm.RememberUser = mblnRememberUser

                RaiseHideProgress()
                If Not objForm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    mblnSendSuccess = False
                    mblnShowMessage = False
                    Return False
                End If

                mstrUserName = objForm.UserName
                mstrPassword = objForm.Password
                mblnRememberUser = objForm.RememberUser
            End Using

            RaiseShowProgress(objServer.URL)
            Return True

        Catch ex As Exception
            mblnSendSuccess = False
            mblnShowMessage = True
            mstrSendMessage = clsNLS.NLS.GetTranslation(139)
            Return False
        End Try
    End Function

    Private Sub SendCallback(ByVal result As IAsyncResult)
        ' Send traps its own exceptions and reports through fields. SendComplete touches controls,
        ' so Invoke moves it onto the UI thread.
        mobjSend.EndInvoke(result)
        Invoke(mobjSendComplete)
    End Sub

    Private Sub SendComplete()
        Try
            If mblnSendSuccess Then
                ' The returned bug number goes into the attach box, so a following send can attach
                ' to the same bug.
                numAttachBugID.Value = mintReturnBugID
            End If

            RaiseHideProgress()
            RaiseEndSending(mblnSendSuccess)

            ' Only error paths set this flag, so a cancelled login or a successful send shows no
            ' message.
            If mblnShowMessage Then
                MessageBox.Show(mstrSendMessage, "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub


End Class
