' A server control that sends a captured image to the Elementool bug-tracking web service, either
' as a new issue or as an attachment to an existing issue number. The parameterless Send runs on
' the UI thread: it raises the begin and progress events, then starts the blocking Send overload
' on a thread-pool thread through the delegate's BeginInvoke. That worker logs in, calling Login
' on the UI thread through Invoke when a dialog is needed, checks the attachment size limit,
' creates the issue if asked, uploads a PNG and opens the issue page in the browser. The outcome
' travels back through shared fields. SendCallback ends the async call and moves to SendComplete
' on the UI thread, which reads those fields.
Partial Public Class uctlElementoolServerControl
    Inherits uctlServerControl

    ''' <summary>
    ''' Used as the base for the web service endpoint, the progress text and the quickview link.
    ''' </summary>
    Private mstrElementoolURL As String = "http://www.elementool.com"

    Public Sub New()

        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        clsNLS.NLS.Translate(Me)

        ' AddressOf Send binds to the five-parameter overload because it is the one that matches
        ' SendDelegate's signature.
        mobjSend = New SendDelegate(AddressOf Send)
        mobjSendCallback = New AsyncCallback(AddressOf SendCallback)
        mobjSendComplete = New SendCompleteDelegate(AddressOf SendComplete)
        mobjLogin = New LoginDelegate(AddressOf Login)

    End Sub

#Region " Controls "

#Region " AttachIssueID_Enter "

    Private Sub numAttachIssueID_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAttachIssueID.Enter
        Try

            optSendAttach.Checked = True

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region " txtComment_TextChanged "

    ''' <summary>
    ''' Handles the comment box's Enter event, so moving into the comment selects the new-issue
    ''' option.
    ''' </summary>
    Private Sub txtComment_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtComment.Enter
        Try

            optSendNew.Checked = True

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region " optSubmitAttach_CheckedChanged "

    Private Sub optSubmitAttach_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSendAttach.CheckedChanged
        Try

            ' Focusing the number box raises its Enter handler, which sets optSendAttach.Checked
            ' again. The option is already checked, so this does not loop.
            If (optSendAttach.Checked) Then numAttachIssueID.Focus()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region " cmdSend_Click "

    Private Sub cmdSend_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSend.Click
        Try

            Send()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#End Region

#Region " Methods "

#Region " Send "

#Region " Send (Start) "

    Private Sub Send()
        Try

            Dim objElementoolServer As clsElementoolServer = DirectCast(Server, clsElementoolServer)

            RaiseBeginSending(objElementoolServer.ServerName)
            RaiseShowProgress(mstrElementoolURL)

            Dim enuSendType As enumSendType

            If optSendNew.Checked Then
                enuSendType = enumSendType.NewIssue
            Else
                enuSendType = enumSendType.AttachToIssue
            End If

            ' GetImage is evaluated here on the UI thread. From then on the worker owns the image
            ' and disposes it. For a new issue the number box value is still passed, but the new
            ' issue's number replaces it.
            mobjSend.BeginInvoke(GetImage, objElementoolServer, enuSendType, _
                Convert.ToInt32(numAttachIssueID.Value), txtComment.Text, mobjSendCallback, Nothing)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region " Send (Blocking) "

    Private mobjSend As SendDelegate

    ''' <summary>
    ''' Runs on a thread-pool thread and reports every outcome through the shared fields rather than
    ''' a return value. Each early Return has already set them, and Finally disposes the image on
    ''' every path.
    ''' </summary>
    Private Sub Send(ByVal objImage As Image, ByVal objServer As clsElementoolServer, _
        ByVal intSendType As enumSendType, ByVal intIssueID As Integer, ByVal strComment As String)
        Try

            'Create the Elementool web service client
            Dim objElementoolClient As New Elementool.BugTracking.BugTracking
            objElementoolClient.Url = mstrElementoolURL & "/WebServices/BugTracking.asmx"

            'Use a specified proxy
            If objServer.UseProxy() = True Then
                objElementoolClient.Proxy = New Net.WebProxy(objServer.ProxyAddress, objServer.ProxyPort)
            End If

            Dim blnShowLoginMessage As Boolean = False
            Dim blnLoggedIn As Boolean = False
            Dim blnPasswordSet As Boolean = False

            ' Seeds the credentials from the stored server when it remembers a user. Otherwise
            ' they are emptied so the login dialog starts blank.
            If objServer.UseLoginUser Then
                mblnRememberUser = True
                mstrUserName = objServer.UserName
                mstrPassword = objServer.Password
            Else
                mblnRememberUser = False
                mstrUserName = ""
                mstrPassword = ""
            End If

            ' On the first pass, stored credentials are used if UseLoginUser is set; otherwise the
            ' dialog opens without the failure message. After any rejected login, blnPasswordSet
            ' and blnShowLoginMessage force the dialog, with its message and a cleared password.
            ' The loop ends only on a successful LoginCheck, a cancelled dialog or a non-login
            ' error.
            Do Until blnLoggedIn = True
                If blnPasswordSet = False AndAlso objServer.UseLoginUser Then
                    mstrUserName = objServer.UserName
                    mstrPassword = objServer.Password
                Else
                    ' The dialog must run on the UI thread, hence Invoke. If it returns False,
                    ' Login has already set the result fields.
                    If Not CBool(Invoke(mobjLogin, blnShowLoginMessage, objServer)) Then Return
                End If
                Try
                    ' The user name is sent as AccountName\UserName, with the password hashed in
                    ' the token.
                    Dim objUsernameToken As Microsoft.Web.Services2.Security.Tokens.UsernameToken = _
                        New Microsoft.Web.Services2.Security.Tokens.UsernameToken(objServer.AccountName & "\" & mstrUserName, mstrPassword, _
                        Microsoft.Web.Services2.Security.Tokens.PasswordOption.SendHashed)

                    ' Tokens and signature elements are cleared first so a retry does not carry
                    ' the credentials of the previous attempt.
                    objElementoolClient.RequestSoapContext.Security.Tokens.Clear()
                    objElementoolClient.RequestSoapContext.Security.Tokens.Add(objUsernameToken)

                    objElementoolClient.RequestSoapContext.Security.Elements.Clear()
                    objElementoolClient.RequestSoapContext.Security.Elements.Add(New Microsoft.Web.Services2.Security.MessageSignature(objUsernameToken))

                    objElementoolClient.LoginCheck()
                    blnLoggedIn = True

                    ' The remember choice is saved, and settings are written, only after the
                    ' service accepts the login.
                    objServer.UseLoginUser = mblnRememberUser
                    If (mblnRememberUser = True) Then
                        objServer.UserName = mstrUserName
                        objServer.Password = mstrPassword
                    End If

                    clsSettings.SaveSettings()

                Catch ex As System.Web.Services.Protocols.SoapHeaderException
                    'Login failed
                Catch ex As Net.WebException
                    ' Network failures end the send at once, with no further login attempts.
                    mblnSendSuccess = False
                    mblnShowMessage = True
                    mstrSendMessage = clsNLS.NLS.GetTranslation(139) & ControlChars.NewLine & ControlChars.NewLine & clsNLS.NLS.GetTranslation(166)
                    Return
                Catch ex As Exception
                    mblnSendSuccess = False
                    mblnShowMessage = True
                    Dim strException As String
                    ' Long messages are cut short, so an 800-character message shows its first 500
                    ' characters followed by " ...".
                    If ex.Message.Length > 500 Then
                        strException = ex.Message.Substring(0, 500) & " ..."
                    Else
                        strException = ex.Message
                    End If
                    mstrSendMessage = clsNLS.NLS.GetTranslation(139) & ControlChars.NewLine & ControlChars.NewLine & strException
                    Return
                End Try
                ' These steps also run right after a successful login, but the loop ends there and
                ' any remembered password has already been copied to the server.
                blnShowLoginMessage = True
                mstrPassword = ""
                blnPasswordSet = True
            Loop

            'Maximum image size in bytes
            Dim intMaxImageSize As Integer = objElementoolClient.GetMaxAttachmentSize()

            ' The PNG is encoded into memory first so its byte length can be checked against the
            ' service's limit before anything is uploaded.
            Using objStream As New System.IO.MemoryStream

                objImage.Save(objStream, System.Drawing.Imaging.ImageFormat.Png)

                If objStream.Length > intMaxImageSize Then
                    mblnSendSuccess = False
                    mblnShowMessage = True
                    mstrSendMessage = clsNLS.NLS.GetTranslation(139) & ControlChars.NewLine & ControlChars.NewLine & clsNLS.NLS.GetTranslation(282)
                    Return
                End If

                ' A blank issue is fetched, its first field is set to the comment, and it is
                ' saved. The returned issue number then becomes the target for the attachment.
                If intSendType = enumSendType.NewIssue Then
                    Dim objIssue As Elementool.BugTracking.BugTrackingIssue = objElementoolClient.GetNewIssue
                    objIssue.FieldsArray(0).Value = strComment
                    objIssue = objElementoolClient.SaveIssue(objIssue)
                    intIssueID = objIssue.IssueNumber
                End If

                ' Saving left the stream positioned at its end, so it is rewound for the
                ' attachment to read from the start.
                objStream.Position = 0
                Dim objAttachment As New Microsoft.Web.Services2.Attachments.Attachment("none", objStream)
                objElementoolClient.RequestSoapContext.Attachments.Add(objAttachment)

                Dim objResult As Elementool.BugTracking.AddAttachmentResult = objElementoolClient.AddAttachment(intIssueID, "Screenshot.png")

                ' Any result other than OK is reported using the enum member's name.
                Select Case objResult
                    Case Elementool.BugTracking.AddAttachmentResult.OK
                        'ok!
                    Case Else
                        mblnSendSuccess = False
                        mblnShowMessage = True
                        mstrSendMessage = clsNLS.NLS.GetTranslation(139) & ControlChars.NewLine & ControlChars.NewLine & objResult.ToString
                        Return
                End Select

            End Using

            mintReturnIssueID = intIssueID

            Dim strProcess As String = clsHelper.GetDefaultBrowserPath()

            'Open quickview page and therefore the new issue
            If System.IO.File.Exists(strProcess) Then
                ' A Nothing user or account name becomes an empty string before escaping, and
                ' escaping turns a user "a b" into "a%20b".
                Dim strArguments As String = mstrElementoolURL & "/Services/Common/quickview.aspx?usrname=" & Uri.EscapeDataString(If(mstrUserName, "")) & "&accntname=" & Uri.EscapeDataString(If(objServer.AccountName, "")) & "&issueno=" & intIssueID
                ' The Using block only releases the Process object. The launched browser keeps
                ' running.
                Using objBrowserProcess As Process = Process.Start(strProcess, strArguments)
                End Using
            Else
                ' The upload has already finished here, yet a missing browser still reports the
                ' send as failed.
                mblnSendSuccess = False
                mblnShowMessage = True
                mstrSendMessage = clsNLS.NLS.GetTranslation(210) & ControlChars.NewLine & ControlChars.NewLine & clsNLS.NLS.GetTranslation(142)
                Return
            End If

            mblnShowMessage = False
            mblnSendSuccess = True

        Catch ex As UriFormatException
            mblnSendSuccess = False
            mblnShowMessage = True
            ' UriFormatException gets a fixed translated message instead of the exception text.
            mstrSendMessage = clsNLS.NLS.GetTranslation(139) & ControlChars.NewLine & ControlChars.NewLine & clsNLS.NLS.GetTranslation(140)
        Catch ex As Exception
            mblnSendSuccess = False
            mblnShowMessage = True
            ' Other errors show both the message and the stack trace.
            mstrSendMessage = clsNLS.NLS.GetTranslation(139) & ControlChars.NewLine & ControlChars.NewLine & ex.Message & ControlChars.NewLine & ControlChars.NewLine & ex.StackTrace
        Finally
            If objImage IsNot Nothing Then objImage.Dispose()
        End Try

    End Sub

    Private mstrSelectedProjectID As String
    Private mstrSelectedProjectName As String
    Private mstrSelectedCategory As String
    ''' <summary>
    ''' The worker writes these result fields before EndInvoke returns, and SendComplete reads them
    ''' afterwards on the UI thread.
    ''' </summary>
    Private mblnSendSuccess As Boolean
    Private mblnShowMessage As Boolean
    Private mstrSendMessage As String
    Private mstrUserName As String
    Private mstrPassword As String
    Private mblnRememberUser As Boolean
    Private mintReturnIssueID As Integer

#End Region

#Region " Login "

    Private mobjLogin As LoginDelegate

    ''' <summary>
    ''' Called through Invoke, so it runs on the UI thread. The dialog is prefilled from the current
    ''' credential fields, and progress is hidden while it is open and shown again after OK.
    ''' </summary>
    Private Function Login(ByVal blnShowMessage As Boolean, ByVal objServer As clsElementoolServer) As Boolean
        Try
            Using objForm As New frmElementoolLogin

                objForm.ShowMessage = blnShowMessage
                objForm.UserName = mstrUserName
                objForm.Password = mstrPassword
                objForm.RememberUser = mblnRememberUser

                RaiseHideProgress()

                ' Cancelling sets mblnShowMessage to False, so SendComplete shows no message box.
                If Not (objForm.ShowDialog() = DialogResult.OK) Then
                    mblnSendSuccess = False
                    mblnShowMessage = False
                    Return False
                Else
                    mstrUserName = objForm.UserName
                    mstrPassword = objForm.Password
                    mblnRememberUser = objForm.RememberUser
                End If

            End Using

            RaiseShowProgress(mstrElementoolURL)

            Return True
        Catch ex As Exception
            mblnSendSuccess = False
            mblnShowMessage = True
            ' If the dialog fails, only the translated header is shown, without the exception
            ' details.
            mstrSendMessage = clsNLS.NLS.GetTranslation(139)
            Return False
        End Try
    End Function

#End Region

#Region " SendCallback "

    Private mobjSendCallback As AsyncCallback

    Private Sub SendCallback(ByVal result As System.IAsyncResult)
        ' EndInvoke completes the asynchronous call on the thread-pool thread. Me.Invoke then
        ' moves completion handling onto the UI thread.
        mobjSend.EndInvoke(result)
        Me.Invoke(mobjSendComplete)
    End Sub

#End Region

#Region " SendComplete "

    Private mobjSendComplete As SendCompleteDelegate

    Private Sub SendComplete()
        Try

            ' Only a successful send puts the issue number into the box, so the next send can
            ' attach to that issue.
            If mblnSendSuccess Then
                'Update Data
                numAttachIssueID.Value = mintReturnIssueID
            End If

            RaiseHideProgress()
            RaiseEndSending(mblnSendSuccess)

            If mblnShowMessage Then
                MessageBox.Show(mstrSendMessage, "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#End Region

#End Region

#Region " Delegates "

    ''' <summary>
    ''' These signatures must match Send and Login exactly, since BeginInvoke and Invoke pass their
    ''' arguments through them.
    ''' </summary>
    Private Delegate Sub SendDelegate(ByVal objImage As Image, ByVal objServer As clsElementoolServer, _
        ByVal intSendType As enumSendType, ByVal intIssueID As Integer, ByVal strComment As String)
    Private Delegate Sub SendCompleteDelegate()
    Private Delegate Function LoginDelegate(ByVal blnShowMessage As Boolean, ByVal objServer As clsElementoolServer) As Boolean

#End Region

#Region " Enums "

    Private Enum enumSendType
        NewIssue = 1
        AttachToIssue = 2
    End Enum

#End Region

End Class
