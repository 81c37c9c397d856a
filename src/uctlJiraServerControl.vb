''' <summary>
''' Sends a screenshot to a Jira server through its SOAP web service, either as a new issue or as an
''' attachment to an existing one, and then opens that issue in the default browser. The Send button
''' runs the parameterless Send on the UI thread, which hands the work to the threaded Send overload
''' through an asynchronous delegate. SendCallback ends that call and marshals SendComplete back to
''' the UI thread. The worker shows the login and selection dialogs only through Me.Invoke, and
''' those dialogs return their choices through the credential and project fields.
''' </summary>
Public Class uctlJiraServerControl

	''' <summary>
	''' Delegates are built once and kept, because EndInvoke in SendCallback must be called on the
	''' same delegate instance whose BeginInvoke started the send.
	''' </summary>
	Private mobjSend As SendDelegate
	Private mobjSendCallback As AsyncCallback
    Private mobjSendComplete As SendCompleteDelegate
	Private mobjLogin As LoginDelegate
    Private mobjSelectProject As SelectProjectDelegate
    Private mobjSelectNewIssueData As SelectNewIssueDataDelegate

	''' <summary>
	''' Outcome of the last send, written on the worker thread and read by SendComplete on the UI
	''' thread. mblnShowMessage False together with mblnSendSuccess False means the user cancelled,
	''' so no message box appears.
	''' </summary>
	Private mblnSendSuccess As Boolean
	Private mblnShowMessage As Boolean
	Private mstrSendMessage As String

	Private mstrUserName As String
	Private mstrPassword As String
	Private mblnRememberUser As Boolean

	Private mstrProjectKey As String
	Private mstrIssueTypeID As String

	Public Sub New()

		' This call is required by the Windows Form Designer.
		Me.InitializeComponent()

		' Add any initialization after the InitializeComponent() call.
        NLS.Translate(Me)

        mobjSend = New SendDelegate(AddressOf Send)
        mobjSendCallback = New AsyncCallback(AddressOf SendCallback)
        mobjSendComplete = New SendCompleteDelegate(AddressOf SendComplete)
        mobjLogin = New LoginDelegate(AddressOf Login)
        mobjSelectProject = New SelectProjectDelegate(AddressOf SelectProject)
        mobjSelectNewIssueData = New SelectNewIssueDataDelegate(AddressOf SelectNewIssueData)

	End Sub

#Region "Control Events"

    Private Sub cmdSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSend.Click
        Try
            Send()
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub optSendAttach_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSendAttach.CheckedChanged
        Try
            If optSendAttach.Checked Then
                numAttachIssueID.Focus()
            End If
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub txtAttachIssueID_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAttachIssueID.Enter
        Try
            ' Entering the issue number field switches the mode to attaching, so typing a number
            ' is enough to choose it.
            optSendAttach.Checked = True
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region "Start send delegate"

    Private Delegate Sub SendDelegate(ByVal objImage As Image, ByVal objServer As clsJiraServer, ByVal intSendType As uctlJiraServerControl.enumSendType, ByVal intIssueID As Integer, ByVal strComment As String)
    Private Sub Send()
        Try
            ' Image, mode, issue number and comment are read here on the UI thread and passed as
            ' arguments, so the worker does not read the controls.
            Dim objServer As clsJiraServer = CType(Server, clsJiraServer)
            RaiseBeginSending(objServer.ServerName)
            RaiseShowProgress(objServer.URL)

            Dim intSendType As enumSendType
            If optSendNew.Checked Then intSendType = enumSendType.NewIssue Else intSendType = enumSendType.AttachToIssue

            mobjSend.BeginInvoke(Me.GetImage, objServer, intSendType, Convert.ToInt32(numAttachIssueID.Value), txtComment.Text, mobjSendCallback, Nothing)
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region "Threaded Send method"

    Private Sub Send(ByVal objImage As Image, ByVal objServer As clsJiraServer, ByVal intSendType As uctlJiraServerControl.enumSendType, ByVal intIssueID As Integer, ByVal strComment As String)
        Try

            'Creates a JiraSoapServiceService instance for handling the Jira web service
            Dim objJiraService As New JiraService.JiraSoapServiceService
            ' The SOAP endpoint path is appended directly to the configured server URL. A
            ' malformed address can surface as the UriFormatException caught at the end.
            objJiraService.Url = objServer.URL & "/rpc/soap/jirasoapservice-v2"

            'Set the proxy
            If objServer.UseProxy Then objJiraService.Proxy = New System.Net.WebProxy(objServer.ProxyAddress, objServer.ProxyPort)

            ' blnLoginCancled is passed to the login dialog as its ShowMessage flag: False on the
            ' first prompt, True after a rejected attempt. blnUseUsedLoginUser limits the stored
            ' credentials to the first pass.
            Dim blnLoginCancled As Boolean = False
            Dim blnUseUsedLoginUser As Boolean = False

            If objServer.UseLoginUser Then
                mblnRememberUser = True
                mstrUserName = objServer.UserName
                mstrPassword = objServer.Password
            Else
                mblnRememberUser = False
                mstrUserName = ""
                mstrPassword = ""
            End If

            ' An empty token means not yet logged in. The loop repeats until login returns a
            ' non-empty token, the user cancels the dialog, or an error other than a SOAP header
            ' fault ends the send.
            Dim strSecurityToken As String = String.Empty

            'Repeat loop until logged in
            Do While strSecurityToken = String.Empty

                'If use "login user" get the username and password
                If Not blnUseUsedLoginUser AndAlso objServer.UseLoginUser Then
                    mstrUserName = objServer.UserName
                    mstrPassword = objServer.Password
                Else
                    'Show login screen
                    If Not CBool(Me.Invoke(mobjLogin, blnLoginCancled, objServer)) Then Exit Sub
                End If

                'Run the login webmethod
                Try
                    ' If login throws, the saving below is skipped, so the remember flag and
                    ' credentials are persisted only after a login returns.
                    strSecurityToken = objJiraService.login(mstrUserName, mstrPassword)

                    'Save login user
                    objServer.UseLoginUser = mblnRememberUser
                    If mblnRememberUser Then
                        objServer.UserName = mstrUserName
                        objServer.Password = mstrPassword
                    End If
                    SaveSettings()

                Catch ex As Web.Services.Protocols.SoapHeaderException
                Catch ex As Net.WebException
                    ' A SOAP header fault is swallowed and the loop prompts again. A network
                    ' failure ends the send with a fixed translated message instead of the
                    ' exception text.
                    mblnSendSuccess = False
                    mblnShowMessage = True
                    mstrSendMessage = NLS.GetTranslation(139) & vbCrLf & vbCrLf & NLS.GetTranslation(166)
                    Exit Sub
                Catch ex As Exception
                    mblnSendSuccess = False
                    mblnShowMessage = True
                    Dim strMessage As String
                    ' Long server messages are cut to 500 characters plus " ...". For example, a
                    ' 600-character message shows its first 500.
                    If ex.Message.Length > 500 Then strMessage = ex.Message.Substring(0, 500) & " ..." Else strMessage = ex.Message
                    mstrSendMessage = NLS.GetTranslation(139) & vbCrLf & vbCrLf & strMessage
                    Exit Sub
                End Try
                ' Also reached after a successful login, but then the token is non-empty and the
                ' loop ends. After a swallowed fault, these values make the next pass show the
                ' dialog with a message and an empty password.
                blnLoginCancled = True
                mstrPassword = ""
                blnUseUsedLoginUser = True
            Loop

            Dim new_image_length As Integer = objImage.Size.Height * objImage.Size.Width
            ' Initial capacity is only a size hint of one byte per pixel. For example, 800 by 600
            ' gives 480000 bytes, and the stream grows if the PNG is larger.
            Dim mstream As New System.IO.MemoryStream(new_image_length)
            Dim Buf() As Byte
            Try
                objImage.Save(mstream, System.Drawing.Imaging.ImageFormat.Png)

                'Filling a Buffer with image
                Buf = mstream.ToArray()
                mstream.Close()
            Finally
                If Not mstream Is Nothing Then DirectCast(mstream, IDisposable).Dispose()
            End Try


            
            Dim strIssueKey As String = String.Empty
            Select Case intSendType
                Case Is = enumSendType.NewIssue
                    If Not CBool(Me.Invoke(mobjSelectNewIssueData, objServer, objJiraService, strSecurityToken)) Then Exit Sub
                    ' An empty comment becomes a single space, because it is used as both the
                    ' description and the summary of the new issue.
                    If strComment = string.Empty Then strComment = " "

                    Dim objNewIssue As New JiraService.RemoteIssue
                    objNewIssue.description = strComment
                    objNewIssue.summary = strComment
                    objNewIssue.project = mstrProjectKey
                    objNewIssue.type = mstrIssueTypeID
                    objNewIssue.assignee = mstrUserName

                    objNewIssue = objJiraService.createIssue(strSecurityToken, objNewIssue)
                    strIssueKey = objNewIssue.key
                Case Is = enumSendType.AttachToIssue
                    If Not CBool(Me.Invoke(mobjSelectProject, objServer, objJiraService, strSecurityToken)) Then Exit Sub
                    ' The key is the chosen project key, a dash and the entered number. For
                    ' example, project ABC and number 42 give ABC-42.
                    strIssueKey = mstrProjectKey & "-" & intIssueID.ToString()
            End Select

            objJiraService.addAttachmentsToIssue(strSecurityToken, strIssueKey, New String() {"Screenshot.png"}, Buf)

            Dim strBrowser As String = GetDefaultBrowserPath()
            ' This check comes after the upload, so when no browser is found the send is reported
            ' as unsuccessful even though the attachment is already on the server.
            If System.IO.File.Exists(strBrowser) Then
                Using objBrowserProcess As Process = Process.Start(strBrowser, objServer.URL & "/browse/" & strIssueKey)
                End Using
            Else
                mblnSendSuccess = False
                mblnShowMessage = True
                mstrSendMessage = NLS.GetTranslation(209) & vbCrLf & vbCrLf & NLS.GetTranslation(142)
                Exit Sub
            End If
            mblnShowMessage = False
            mblnSendSuccess = True
        Catch ex As System.UriFormatException
            mblnSendSuccess = False
            mblnShowMessage = True
            mstrSendMessage = NLS.GetTranslation(139) & vbCrLf & vbCrLf & NLS.GetTranslation(140)
        Catch ex As Exception
            mblnSendSuccess = False
            mblnShowMessage = True
            mstrSendMessage = NLS.GetTranslation(139) & vbCrLf & vbCrLf & ex.Message & vbCrLf & vbCrLf & ex.StackTrace
        Finally
            ' The image from GetImage belongs to this method and is disposed here on every path,
            ' including the Exit Sub returns above.
            If objImage IsNot Nothing Then objImage.Dispose()
        End Try
    End Sub

    Private Delegate Function LoginDelegate(ByVal blnShowMessage As Boolean, ByVal objServer As clsJiraServer) As Boolean
    ''' <summary>
    ''' Runs on the UI thread through Me.Invoke. Progress is hidden while the modal dialog is open
    ''' and shown again after OK. Cancelling clears both outcome flags, so SendComplete shows no
    ''' message.
    ''' </summary>
    Private Function Login(ByVal blnShowMessage As Boolean, ByVal objServer As clsJiraServer) As Boolean
        Try

            Using objForm As New frmJiraLogin
                objForm.ShowMessage = blnShowMessage
                objForm.UserName = mstrUserName
                objForm.Password = mstrPassword
                objForm.RememberUser = mblnRememberUser
                RaiseHideProgress()
                If objForm.ShowDialog <> Windows.Forms.DialogResult.OK Then
                    mblnSendSuccess = False
                    mblnShowMessage = False
                    Return False
                Else
                    mstrUserName = objForm.UserName
                    mstrPassword = objForm.Password
                    mblnRememberUser = objForm.RememberUser
                End If
            End Using

            RaiseShowProgress(objServer.URL)
            Return True
        Catch ex As Exception
            mblnSendSuccess = False
            mblnShowMessage = True
            mstrSendMessage = NLS.GetTranslation(139)
            Return False
        End Try
    End Function

    Private Delegate Function SelectProjectDelegate(ByVal objServer As clsJiraServer, ByVal objJiraService As JiraService.JiraSoapServiceService, ByVal strSecurityToken As String) As Boolean
    ''' <summary>
    ''' Same pattern as Login. On OK it stores only the project key, which the worker joins with the
    ''' typed issue number.
    ''' </summary>
    Private Function SelectProject(ByVal objServer As clsJiraServer, ByVal objJiraServiceManager As JiraService.JiraSoapServiceService, ByVal strSecurityToken As String) As Boolean
        Try

            Using objForm As New frmJiraSelectProject(objJiraServiceManager, strSecurityToken)

                RaiseHideProgress()
                If objForm.ShowDialog <> Windows.Forms.DialogResult.OK Then
                    mblnSendSuccess = False
                    mblnShowMessage = False
                    Return False
                Else
                    mstrProjectKey = objForm.SelectedProjectKey
                End If
            End Using

            RaiseShowProgress(objServer.URL)
            Return True
        Catch ex As Exception
            mblnSendSuccess = False
            mblnShowMessage = True
            mstrSendMessage = NLS.GetTranslation(139)
            Return False
        End Try
    End Function

    Private Delegate Function SelectNewIssueDataDelegate(ByVal objServer As clsJiraServer, ByVal objJiraService As JiraService.JiraSoapServiceService, ByVal strSecurityToken As String) As Boolean
    ''' <summary>
    ''' Like SelectProject, but stores both the project key and the issue type ID for building the
    ''' new issue.
    ''' </summary>
    Private Function SelectNewIssueData(ByVal objServer As clsJiraServer, ByVal objJiraServiceManager As JiraService.JiraSoapServiceService, ByVal strSecurityToken As String) As Boolean
        Try

            Using objForm As New frmJiraSelectNewIssueData(objJiraServiceManager, strSecurityToken)

                RaiseHideProgress()
                If objForm.ShowDialog <> Windows.Forms.DialogResult.OK Then
                    mblnSendSuccess = False
                    mblnShowMessage = False
                    Return False
                Else
                    mstrProjectKey = objForm.SelectedProjectKey
                    mstrIssueTypeID = objForm.SelectedIssueTypeID
                End If
            End Using

            RaiseShowProgress(objServer.URL)
            Return True
        Catch ex As Exception
            mblnSendSuccess = False
            mblnShowMessage = True
            mstrSendMessage = NLS.GetTranslation(139)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Runs on a thread-pool thread when the threaded Send finishes. EndInvoke completes the
    ''' asynchronous call, and Invoke then runs SendComplete on the UI thread and waits until it
    ''' returns.
    ''' </summary>
    Private Sub SendCallback(ByVal result As System.IAsyncResult)
        mobjSend.EndInvoke(result)
        Me.Invoke(mobjSendComplete)
    End Sub

#End Region

#Region "End send delegate"

    Private Delegate Sub SendCompleteDelegate()
    Private Sub SendComplete()
        Try
            RaiseHideProgress()
            RaiseEndSending(mblnSendSuccess)
            If mblnShowMessage Then MessageBox.Show(mstrSendMessage, "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Selects between creating a new issue and attaching to the issue number the user entered.
    ''' </summary>
    Private Enum enumSendType
        NewIssue = 1
        AttachToIssue = 2
    End Enum

End Class
