' Uploads the current image to a SharpForge site, either as a new work item or attached to an
' existing one, then opens the item in the default browser. The send button starts Send on a
' thread-pool thread through an asynchronous delegate call. Send uses Invoke to run the login and
' project dialogs back on the UI thread. Results travel through shared fields, which Send writes
' and SendComplete reads on the UI thread after SendCallback ends the call.
Imports System.IO
Imports RallaLin.SharpForge

Public Class uctlSharpForgeServerControl

    ''' <summary>
    ''' Numbered from 1. Tells Send whether to create a work item or attach to the ID typed in
    ''' numWorkItemId.
    ''' </summary>
    Private Enum enumSendType
        NewWorkItem = 1
        AttachToWorkItem = 2
    End Enum

    Private Delegate Sub SendDelegate(ByVal objImage As Image, ByVal objServer As clsSharpForgeServer, ByVal intSendType As enumSendType, ByVal intWorkItemID As Integer)
    Private Delegate Sub SendCompleteDelegate()
    Private Delegate Function LoginDelegate(ByVal blnShowMessage As Boolean, ByVal objServer As clsSharpForgeServer) As Boolean
    Private Delegate Function SelectProjectDelegate(ByVal objServer As clsSharpForgeServer, ByVal objProjects() As SharpForge.Projects.Projects) As Boolean

    Private mobjSend As SendDelegate
    Private mobjSendCallback As AsyncCallback
    Private mobjSendComplete As SendCompleteDelegate

    Private mobjLogin As LoginDelegate
    Private mobjSelectProject As SelectProjectDelegate

    ''' <summary>
    ''' The worker side writes these, either Send or the dialogs it invokes, and SendComplete reads
    ''' them once the call has ended.
    ''' </summary>
    Private mblnSendSuccess As Boolean
    Private mblnShowMessage As Boolean
    Private mstrSendMessage As String

    Private mstrUserName As String
    Private mstrPassword As String
    Private mblnRememberUser As Boolean

    ''' <summary>
    ''' Kept between sends. The project dialog sets it for new items, and the server reply replaces
    ''' it when attaching; it is then used to build the browser link.
    ''' </summary>
    Private mstrProjectCode As String

    Private mintReturnWorkItemID As Integer

    Public Sub New()

        Me.InitializeComponent()

        clsNLS.NLS.Translate(Me)

        Me.mobjSend = AddressOf Send
        Me.mobjSendCallback = AddressOf SendCallback
        Me.mobjSendComplete = AddressOf SendComplete

        Me.mobjLogin = AddressOf Login
        Me.mobjSelectProject = AddressOf SelectProject

    End Sub

    ''' <summary>
    ''' Focusing the ID box switches to attach mode, and choosing attach mode moves focus to the
    ''' box, so either action leaves the user in the same state.
    ''' </summary>
    Private Sub numWorkItemID_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles numWorkItemId.Enter
        Try

            optSendAttach.Checked = True

        Catch ex As Exception

            clsGEH.ErrorHandler(ex, Me)

        End Try
    End Sub

    Private Sub optSubmitAttach_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSendAttach.CheckedChanged
        Try

            If optSendAttach.Checked Then

                numWorkItemId.Focus()

            End If

        Catch ex As Exception

            clsGEH.ErrorHandler(ex, Me)

        End Try
    End Sub

    Private Sub cmdSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSend.Click
        Try

            Dim objServer As clsSharpForgeServer = CType(Me.Server, clsSharpForgeServer)
            Me.RaiseBeginSending(objServer.ServerName)
            Me.RaiseShowProgress(objServer.URL)

            Dim intSendType As enumSendType
            If optSendNew.Checked Then
                intSendType = enumSendType.NewWorkItem
            Else
                intSendType = enumSendType.AttachToWorkItem
            End If

            ' Send runs on a thread-pool thread, and SendCallback fires when it finishes. The
            ' numeric box value is read here on the UI thread and passed in.
            Me.mobjSend.BeginInvoke(GetImage, objServer, intSendType, CInt(numWorkItemId.Value), Me.mobjSendCallback, Nothing)

        Catch ex As Exception

            clsGEH.ErrorHandler(ex, Me)

        End Try
    End Sub

    Private Sub Send(ByVal objImage As Image, ByVal objServer As clsSharpForgeServer, ByVal intSendType As enumSendType, ByVal intWorkItemID As Integer)
        Try
            Dim objImageStream As MemoryStream

            ' Width times height is only the starting capacity, and the stream grows as the PNG is
            ' written. For example, an 800x600 image reserves 480000 bytes up front.
            objImageStream = New MemoryStream(objImage.Size.Height * objImage.Size.Width)
            objImage.Save(objImageStream, Drawing.Imaging.ImageFormat.Png)
            objImageStream.Close()
            objImageStream.Dispose()

            Dim objContent() As Byte = objImageStream.ToArray

            Dim objProjectFile As New WorkItems.ProjectFiles
            objProjectFile.Content = objContent
            objProjectFile.ContentSize = objContent.Length
            objProjectFile.ContentType = "image/x-png"
            objProjectFile.FileName = clsNLS.NLS.GetTranslation(154) & ".png"
            objProjectFile.DisplayName = clsNLS.NLS.GetTranslation(154) & ".png"

            Dim blnLoginSuccess As Boolean = False
            Dim blnLoggedIn As Boolean = False

            ' With a saved login, the stored credentials are tried first. Otherwise the fields
            ' start empty, so the login dialog opens blank.
            If objServer.UseLoginUser Then
                Me.mblnRememberUser = True
                Me.mstrUserName = objServer.UserName
                Me.mstrPassword = objServer.Password
            Else
                Me.mblnRememberUser = False
                Me.mstrUserName = ""
                Me.mstrPassword = ""
            End If

            Do

                ' Saved credentials are used without a dialog only on the first pass, and only
                ' when UseLoginUser is set. Every other pass opens the login dialog, passing
                ' blnLoginSuccess as its show-message flag, so only a retry shows the message. A
                ' cancelled dialog ends Send with the flags Login has set.
                If Not (blnLoggedIn OrElse Not objServer.UseLoginUser) Then

                    Me.mstrUserName = objServer.UserName
                    Me.mstrPassword = objServer.Password

                Else

                    If Not CBool(Me.Invoke(Me.mobjLogin, blnLoginSuccess, objServer)) Then
                        Return
                    End If

                End If

                Try

                    Dim blnValidCredentials As Boolean

                    If intSendType = enumSendType.NewWorkItem Then

                        ' New items need a project, so the credentials are first checked against
                        ' the Projects service and the user picks from the returned list. Attach
                        ' mode skips this step and lets the WorkItems call judge the credentials.
                        Using objProjectsServiceV1 As New SharpForge.Projects.V1Projects

                            Dim objProjectsServiceAccess As New SharpForge.Projects.Access
                            objProjectsServiceAccess.username = mstrUserName
                            objProjectsServiceAccess.password = mstrPassword
                            objProjectsServiceV1.AccessValue = objProjectsServiceAccess
                            objProjectsServiceV1.Url = objServer.URL & "/api/v1/Projects.asmx"

                            ' Rejected credentials leave blnValidCredentials False, which skips
                            ' the upload and falls through to the retry code below the Try.
                            If Not objProjectsServiceV1.ValidateUser Then

                                blnValidCredentials = False

                            Else

                                Dim objProjects() As SharpForge.Projects.Projects = objProjectsServiceV1.GetProjects()

                                If Not CBool(Me.Invoke(mobjSelectProject, objServer, objProjects)) Then
                                    Return
                                Else
                                    blnValidCredentials = True
                                End If

                            End If

                        End Using

                    Else

                        blnValidCredentials = True

                    End If

                    If blnValidCredentials Then

                        Dim strResponseMessage As String = String.Empty

                        Dim status As WorkItems.SaveFileStatus

                        Using objWorkItems As New WorkItems.V1WorkItems
                            Dim objWorkItemsAccess As New WorkItems.Access
                            objWorkItemsAccess.username = mstrUserName
                            objWorkItemsAccess.password = mstrPassword
                            objWorkItems.AccessValue = objWorkItemsAccess
                            objWorkItems.Url = objServer.URL & "/api/v1/WorkItems.asmx"

                            Select Case intSendType

                                Case enumSendType.NewWorkItem

                                    Dim objWorkItem As New WorkItems.WorkItems
                                    objWorkItem.Summary = "[NO TITLE]"
                                    objWorkItem.CreatedDate = DateTime.Now
                                    objWorkItem.DueDate = DateTime.Now
                                    objWorkItem.LastUpdated = DateTime.Now
                                    objWorkItem.StartDate = DateTime.Now

                                    status = objWorkItems.AttachFileToNewWorkItem(Me.mstrProjectCode, objWorkItem, objProjectFile, strResponseMessage)

                                    ' The link and the returned ID come from objWorkItem after the
                                    ' call, so the value in numWorkItemId plays no part for new
                                    ' items.
                                    intWorkItemID = objWorkItem.WorkItemId

                                Case enumSendType.AttachToWorkItem

                                    ' The reply names the item's project, which replaces
                                    ' mstrProjectCode for the link below.
                                    status = objWorkItems.AttachFileToExistingWorkItem(intWorkItemID, objProjectFile, strResponseMessage, Me.mstrProjectCode)

                            End Select

                        End Using

                        ' Success leaves the loop, InvalidCredentials falls through to another
                        ' login round, and any other status ends Send with the server's reply in
                        ' the message.
                        Select Case status

                            Case WorkItems.SaveFileStatus.Success

                                ' The remember flag from the last login decides whether the
                                ' credentials are stored on the server entry before the settings
                                ' are saved.
                                objServer.UseLoginUser = Me.mblnRememberUser
                                If Me.mblnRememberUser Then
                                    objServer.UserName = Me.mstrUserName
                                    objServer.Password = Me.mstrPassword
                                End If

                                'save server settings
                                clsSettings.SaveSettings()

                                Exit Do

                            Case WorkItems.SaveFileStatus.InvalidCredentials

                            Case Else

                                Me.mblnSendSuccess = False
                                Me.mblnShowMessage = True
                                Me.mstrSendMessage = clsNLS.NLS.GetTranslation(139) & vbCrLf & vbCrLf & strResponseMessage

                                Return

                        End Select

                    End If

                Catch ex As Net.WebException

                    ' A web error from either service ends the send with the exception text
                    ' instead of retrying the login.
                    Me.mblnSendSuccess = False
                    Me.mblnShowMessage = True
                    Me.mstrSendMessage = clsNLS.NLS.GetTranslation(139) & vbCrLf & vbCrLf & ex.Message

                    Return

                End Try

                ' Reached after rejected credentials. For example, if a saved login is rejected on
                ' pass one, pass two prompts with the stored user name, an empty password and the
                ' message shown.
                blnLoginSuccess = True
                Me.mstrPassword = ""

                blnLoggedIn = True

            Loop While True

            Dim strBrowserPath As String = clsHelper.GetDefaultBrowserPath()

            ' The upload is already done when this check runs, yet a missing browser path still
            ' reports the send as failed with a translated message.
            If File.Exists(strBrowserPath) Then

                Dim strPath As String = objServer.URL & "/p/" & Me.mstrProjectCode & "/WorkItem/" & intWorkItemID & ".aspx"
                ' The returned Process is disposed at once; disposing it does not close the
                ' browser.
                Using objBrowserProcess As Process = Process.Start(strBrowserPath, strPath)
                End Using

            Else

                Me.mblnSendSuccess = False
                Me.mblnShowMessage = True
                Me.mstrSendMessage = clsNLS.NLS.GetTranslation(208) & vbCrLf & vbCrLf & clsNLS.NLS.GetTranslation(142)

                Return

            End If

            ' Only this path sets success, and SendComplete then copies the ID into the box.
            Me.mblnShowMessage = False
            Me.mblnSendSuccess = True

            Me.mintReturnWorkItemID = intWorkItemID

        Catch ex As UriFormatException

            Me.mblnSendSuccess = False
            Me.mblnShowMessage = True
            Me.mstrSendMessage = clsNLS.NLS.GetTranslation(139) & vbCrLf & vbCrLf & clsNLS.NLS.GetTranslation(140)

        Catch ex As Net.WebException

            Me.mblnSendSuccess = False
            Me.mblnShowMessage = True
            Me.mstrSendMessage = clsNLS.NLS.GetTranslation(139) & vbCrLf & vbCrLf & clsNLS.NLS.GetTranslation(166)

        Catch ex As Exception

            Me.mblnSendSuccess = False
            Me.mblnShowMessage = True
            Me.mstrSendMessage = clsNLS.NLS.GetTranslation(139) & vbCrLf & vbCrLf & clsNLS.NLS.GetTranslation(27) & vbCrLf & vbCrLf & ex.Message

        Finally
            ' Send owns the image from GetImage and disposes it on every exit, early returns
            ' included.
            If objImage IsNot Nothing Then objImage.Dispose()
        End Try
    End Sub

    Private Function Login(ByVal blnShowMessage As Boolean, ByVal objServer As clsSharpForgeServer) As Boolean
        Try

            ' Runs on the UI thread through Invoke. The progress display is hidden while the
            ' dialog is up and shown again only when the user confirms.
            Using objLoginForm As New frmSharpForgeLogin

                objLoginForm.ShowMessage = blnShowMessage
                objLoginForm.UserName = Me.mstrUserName
                objLoginForm.Password = Me.mstrPassword
                objLoginForm.RememberUser = Me.mblnRememberUser

                Me.RaiseHideProgress()

                If objLoginForm.ShowDialog() <> Windows.Forms.DialogResult.OK Then

                    ' Cancelling clears both flags, so SendComplete ends the send without a
                    ' message box.
                    Me.mblnSendSuccess = False
                    Me.mblnShowMessage = False
                    Return False

                End If

                Me.mstrUserName = objLoginForm.UserName
                Me.mstrPassword = objLoginForm.Password
                Me.mblnRememberUser = objLoginForm.RememberUser

            End Using

            Me.RaiseShowProgress(objServer.URL)
            Return True

        Catch ex As Exception

            Me.mblnSendSuccess = False
            Me.mblnShowMessage = True
            Me.mstrSendMessage = clsNLS.NLS.GetTranslation(139)
            Return False

        End Try
    End Function

    Private Function SelectProject(ByVal objServer As clsSharpForgeServer, ByVal objProjects() As SharpForge.Projects.Projects) As Boolean
        Try

            ' Follows the same pattern as Login: hide progress, list the projects, and on OK keep
            ' the chosen code for the upload and the browser link.
            Using objSelectProjectForm As New frmSharpForgeSelectProject(objProjects)

                Me.RaiseHideProgress()

                If objSelectProjectForm.ShowDialog() <> Windows.Forms.DialogResult.OK Then

                    Me.mblnSendSuccess = False
                    Me.mblnShowMessage = False
                    Return False

                End If

                Me.mstrProjectCode = objSelectProjectForm.SelectedProjectCode

            End Using

            Me.RaiseShowProgress(objServer.URL)
            Return True

        Catch ex As Exception

            Me.mblnSendSuccess = False
            Me.mblnShowMessage = True
            Me.mstrSendMessage = clsNLS.NLS.GetTranslation(139)
            Return False

        End Try
    End Function

    ''' <summary>
    ''' Runs on the worker thread. EndInvoke completes the async call, and Invoke moves SendComplete
    ''' onto the UI thread because it touches controls.
    ''' </summary>
    Private Sub SendCallback(ByVal result As System.IAsyncResult)
        Me.mobjSend.EndInvoke(result)
        Me.Invoke(Me.mobjSendComplete)
    End Sub

    Private Sub SendComplete()
        Try

            If Me.mblnSendSuccess Then
                ' Copying the new or attached ID back into the box makes a later attach target the
                ' same item by default.
                Me.numWorkItemId.Value = Me.mintReturnWorkItemID
            End If

            Me.RaiseHideProgress()

            Me.RaiseEndSending(Me.mblnSendSuccess)

            If Me.mblnShowMessage Then
                MessageBox.Show(Me.mstrSendMessage, "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception

            clsGEH.ErrorHandler(ex, Me)

        End Try
    End Sub

End Class
