' Sends a screenshot to a Mantis server through its SOAP API, either as a new issue or as an
' attachment to an existing one. A button click runs the parameterless Send on the UI thread,
' which raises the begin and progress events and starts the worker Send through an asynchronous
' delegate call. The worker runs on a pool thread, uses Invoke to show the login and project
' dialogs on the UI thread, and records its outcome in shared fields. SendCallback ends the call
' and invokes SendComplete on the UI thread, which reads those fields, raises the end event and
' shows any message.
Imports System.Web
Imports System.IO
Imports System.Net
Imports System.Web.Services.Protocols

''' <summary>
''' Mantis server control
''' </summary>
''' <remarks></remarks>
Public Class uctlMantisServerControl

#Region "Delegates"

    ''' <summary>
    ''' Begin send delegate
    ''' </summary>
    ''' <param name="objImage"></param>
    ''' <param name="objMantisServer"></param>
    ''' <param name="intSendType"></param>
    ''' <param name="intBugID"></param>
    ''' <param name="strComment"></param>
    ''' <remarks></remarks>
    Private Delegate Sub SendDelegate(ByVal objImage As Image, ByVal objMantisServer As clsMantisServer, ByVal intSendType As enumSendType, ByVal intBugID As Integer, ByVal strComment As String)

    ''' <summary>
    ''' End send delegate
    ''' </summary>
    ''' <remarks></remarks>
    Private Delegate Sub SendCompleteDelegate()

    ''' <summary>
    ''' Login delegate
    ''' </summary>
    ''' <param name="blnShowMessage"></param>
    ''' <param name="objServer"></param>
    ''' <returns>Success</returns>
    ''' <remarks></remarks>
    Private Delegate Function LoginDelegate(ByVal blnShowMessage As Boolean, ByVal objServer As clsMantisServer) As Boolean

    ''' <summary>
    ''' Select project delegate
    ''' </summary>
    ''' <param name="objServer"></param>
    ''' <param name="objProjects"></param>
    ''' <param name="objMantisConnect"></param>
    ''' <param name="strUserName"></param>
    ''' <param name="strPassword"></param>
    ''' <returns>Success</returns>
    ''' <remarks></remarks>
    Private Delegate Function SelectProjectDelegate(ByVal objServer As clsMantisServer, ByVal objProjects() As RallaLin.Mantis.MantisConnect.ProjectData, ByVal objMantisConnect As RallaLin.Mantis.MantisConnect.MantisConnect, ByVal strUserName As String, ByVal strPassword As String) As Boolean

#End Region

    ''' <summary>
    ''' Send type
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum enumSendType
        NewBug = 1
        AttachToBug = 2
    End Enum

    ''' <summary>
    ''' These delegates are built once in the constructor; mobjSend starts the worker with
    ''' BeginInvoke, and SendCallback calls EndInvoke on that same instance.
    ''' </summary>
    Private mobjSend As SendDelegate
    Private mobjSendCallback As AsyncCallback
    Private mobjSendComplete As SendCompleteDelegate
    Private mobjLogin As LoginDelegate
    Private mobjSelectProject As SelectProjectDelegate

    ''' <summary>
    ''' These are written by the worker, Login and SelectProject, and read by SendComplete on the UI
    ''' thread after the asynchronous call has ended.
    ''' </summary>
    Private mblnSendSuccess As Boolean
    Private mblnShowMessage As Boolean
    Private mstrSendMessage As String
    ''' <summary>
    ''' These hold the credentials for the current send, taken from the server settings or from the
    ''' login dialog. They are written back to the server only after a successful send, and only
    ''' when mblnRememberUser is set.
    ''' </summary>
    Private mstrUserName As String
    Private mstrPassword As String
    Private mblnRememberUser As Boolean
    Private mintReturnBugID As Integer
    ''' <summary>
    ''' SelectProject sets these from the project dialog, and the worker reads them when it builds a
    ''' new issue.
    ''' </summary>
    Private mstrSelectedProjectID As String
    Private mstrSelectedProjectName As String
    Private mstrSelectedCategory As String

    ''' <summary>
    ''' New
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        clsNLS.NLS.Translate(Me)

        ' AddressOf Send binds to the overload whose parameters match SendDelegate, which is the
        ' worker, not the parameterless button handler.
        mobjSend = New SendDelegate(AddressOf Send)
        mobjSendCallback = New AsyncCallback(AddressOf SendCallback)
        mobjSendComplete = New SendCompleteDelegate(AddressOf SendComplete)
        mobjLogin = New LoginDelegate(AddressOf Login)
        mobjSelectProject = New SelectProjectDelegate(AddressOf SelectProject)

    End Sub

#Region "GUI events"

    ''' <summary>
    ''' Attach bug ID entered
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtAttachBugID_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAttachBugID.Enter
        Try
            optSendAttach.Checked = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Attach radiobutton checked changed
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optSubmitAttach_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSendAttach.CheckedChanged
        Try
            If optSendAttach.Checked Then
                numAttachBugID.Focus()
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Send
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSend.Click
        Try
            Send()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Send
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Send()

        Try

            ' The cast throws if Server is not a clsMantisServer; the catch then reports it
            ' through the error handler, and no event is raised and no send starts.
            Dim objMantisServer As clsMantisServer = CType(Server, clsMantisServer)

            'Begin sending
            RaiseBeginSending(objMantisServer.ServerName)

            'Show progress
            RaiseShowProgress(objMantisServer.URL)

            ' The bug number is read here even for a new issue, but it only survives in the worker
            ' when attaching.
            Dim intSendType As enumSendType
            If optSendNew.Checked Then
                intSendType = enumSendType.NewBug
            Else
                intSendType = enumSendType.AttachToBug
            End If

            ' Control values are read here on the UI thread before the call, because the worker
            ' runs on a thread-pool thread and mobjSendCallback runs when it finishes. The image
            ' returned by GetImage is disposed by the worker.
            mobjSend.BeginInvoke(GetImage(), objMantisServer, intSendType, Convert.ToInt32(numAttachBugID.Value), txtComment.Text, mobjSendCallback, Nothing)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

    ''' <summary>
    ''' Send
    ''' </summary>
    ''' <param name="objImage"></param>
    ''' <param name="objServer"></param>
    ''' <param name="intSendType"></param>
    ''' <param name="intBugID"></param>
    ''' <param name="strComment"></param>
    ''' <remarks></remarks>
    Private Sub Send(ByVal objImage As Image, ByVal objServer As clsMantisServer, ByVal intSendType As enumSendType, ByVal intBugID As Integer, ByVal strComment As String)

        Try

            'Convert to bt stream
            Dim btImage() As Byte
            ' The capacity of height times width bytes is only an initial hint, for example 480000
            ' for an 800 by 600 image; the stream grows if the PNG is larger.
            Using objMemoryStream As New System.IO.MemoryStream(objImage.Size.Height * objImage.Size.Width)
                objImage.Save(objMemoryStream, Imaging.ImageFormat.Png)
                btImage = objMemoryStream.ToArray()
                objMemoryStream.Close()
            End Using

            Dim blnLogin As Boolean = False
            Dim blnLoginSuccess As Boolean = False

            ' Stored credentials are copied into the fields, and mblnRememberUser mirrors the
            ' server's setting. This way the login dialog opens prefilled, and the setting is kept
            ' unless the user changes it.
            If objServer.UseLoginUser Then
                'Save user settings
                mblnRememberUser = True
                mstrUserName = objServer.UserName
                mstrPassword = objServer.Password
            Else
                mblnRememberUser = False
                mstrUserName = ""
                mstrPassword = ""
            End If

            ' Each pass either uses stored credentials or asks for them, then tries the send. It
            ' leaves by Exit Do on success, or by Return on a web or SOAP error or a cancelled
            ' dialog; otherwise it repeats with a login prompt.
            Do While True

                ' Only a first pass with UseLoginUser set skips the dialog. Later passes, and
                ' servers without stored credentials, go through Login on the UI thread, and a
                ' False result ends the send with the state Login has set.
                If Not blnLoginSuccess AndAlso objServer.UseLoginUser Then
                    mstrUserName = objServer.UserName
                    mstrPassword = objServer.Password
                ElseIf Not CBool(Me.Invoke(mobjLogin, blnLogin, objServer)) Then
                    Return
                End If

                'Create connection to the server
                Dim objMantisConnect As New RallaLin.Mantis.MantisConnect.MantisConnect
                objMantisConnect.Url = objServer.URL + "/api/soap/mantisconnect.php"
                If objServer.UseProxy Then
                    objMantisConnect.Proxy = New WebProxy(objServer.ProxyAddress, objServer.ProxyPort)
                End If

                Try

                    ' When attaching, the entered number is used as the issue ID; for a new issue
                    ' it is replaced by the ID that mc_issue_add returns.
                    Dim strBugID As String = intBugID

                    'Check send type
                    If intSendType = enumSendType.NewBug Then

                        'Get projects
                        Dim objProjects() As RallaLin.Mantis.MantisConnect.ProjectData = objMantisConnect.mc_projects_get_user_accessible(mstrUserName, mstrPassword)

                        'Select project
                        If Not CBool(Me.Invoke(mobjSelectProject, objServer, objProjects, objMantisConnect, mstrUserName, mstrPassword)) Then
                            Return
                        End If

                        ' The new issue takes the first entry of the server's priority and
                        ' severity lists. If a list is empty, the IndexOutOfRangeException reaches
                        ' the general catch below, and the loop shows another login prompt.
                        Dim objPriorities() As RallaLin.Mantis.MantisConnect.ObjectRef = objMantisConnect.mc_enum_priorities(mstrUserName, mstrPassword)
                        Dim objSeverities() As RallaLin.Mantis.MantisConnect.ObjectRef = objMantisConnect.mc_enum_severities(mstrUserName, mstrPassword)

                        'Get project ref
                        Dim objProjectRef As New RallaLin.Mantis.MantisConnect.ObjectRef
                        objProjectRef.id = mstrSelectedProjectID
                        objProjectRef.name = mstrSelectedProjectName

                        Dim strSummary As String
                        Dim strDescription As String
                        ' A blank or whitespace-only comment gives a placeholder summary and
                        ' description. Otherwise the same comment text fills both and is
                        ' HTML-encoded before sending.
                        If Not IsNothing(strComment) AndAlso strComment.Trim.Length <> 0 Then
                            strSummary = strComment
                            strDescription = strComment
                        Else
                            strSummary = "[NO TITLE]"
                            strDescription = "[NO DESCRIPTION]"
                        End If

                        Dim objIssue As New Mantis.MantisConnect.IssueData
                        objIssue.summary = System.Web.HttpUtility.HtmlEncode(strSummary)
                        objIssue.description = System.Web.HttpUtility.HtmlEncode(strDescription)
                        objIssue.priority = objPriorities(0)
                        objIssue.severity = objSeverities(0)
                        objIssue.status = New RallaLin.Mantis.MantisConnect.ObjectRef
                        objIssue.date_submitted = System.DateTime.UtcNow
                        objIssue.category = mstrSelectedCategory
                        objIssue.reproducibility = New RallaLin.Mantis.MantisConnect.ObjectRef
                        objIssue.resolution = New RallaLin.Mantis.MantisConnect.ObjectRef
                        objIssue.project = objProjectRef
                        objIssue.projection = New RallaLin.Mantis.MantisConnect.ObjectRef
                        objIssue.eta = New RallaLin.Mantis.MantisConnect.ObjectRef
                        objIssue.view_state = New RallaLin.Mantis.MantisConnect.ObjectRef

                        strBugID = objMantisConnect.mc_issue_add(mstrUserName, mstrPassword, objIssue)

                    End If

                    'Add attach
                    objMantisConnect.mc_issue_attachment_add(mstrUserName, mstrPassword, strBugID, "Screenshot_" + Guid.NewGuid().ToString() + ".png", "image/png", btImage)

                    ' The ID string, whether entered or returned by mc_issue_add, is converted to
                    ' an integer here for the browser link and for numAttachBugID.
                    intBugID = CType(strBugID, Integer)

                    'Return value
                    mintReturnBugID = intBugID

                    'Save user
                    objServer.UseLoginUser = mblnRememberUser
                    ' Credentials are written to the server and saved only after a successful
                    ' send. Without remember, UseLoginUser is cleared, but the earlier user name
                    ' and password stay on the server object.
                    If mblnRememberUser Then
                        objServer.UserName = mstrUserName
                        objServer.Password = mstrPassword
                    End If

                    clsSettings.SaveSettings()

                    Exit Do

                Catch ex As WebException
                    ' Web and SOAP errors end the send at once with no retry prompt; the web case
                    ' shows a fixed translated text, and the SOAP case shows the server's message.
                    mblnSendSuccess = False
                    mblnShowMessage = True
                    mstrSendMessage = clsNLS.NLS.GetTranslation(139) + ControlChars.NewLine + ControlChars.NewLine + clsNLS.NLS.GetTranslation(166)
                    Return
                Catch ex As SoapException
                    mblnSendSuccess = False
                    mblnShowMessage = True
                    mstrSendMessage = clsNLS.NLS.GetTranslation(139) + ControlChars.NewLine + ControlChars.NewLine + ex.Message
                    Return
                Catch ex As Exception
                End Try

                ' This is reached after any other exception. The next pass skips the stored
                ' credentials and shows the login dialog with its message flag set and an empty
                ' password field.
                blnLogin = True
                mstrPassword = ""
                blnLoginSuccess = True

            Loop

            'Open the bug in browser
            Dim strBrowserPath As String = clsHelper.GetDefaultBrowserPath()

            ' The browser step runs only after the loop ends through Exit Do. If the default
            ' browser path does not exist, the send is still reported as failed, even though the
            ' issue was already created or attached.
            If File.Exists(strBrowserPath) Then
                Dim strURL As String = objServer.URL + "/view.php?id=" + intBugID.ToString()
                Using objBrowserProcess As System.Diagnostics.Process = System.Diagnostics.Process.Start(strBrowserPath, strURL)
                End Using
            Else
                mblnSendSuccess = False
                mblnShowMessage = True
                mstrSendMessage = clsNLS.NLS.GetTranslation(249) + ControlChars.NewLine + ControlChars.NewLine + clsNLS.NLS.GetTranslation(142)
                Return
            End If

            ' Success is recorded only here, after both the server calls and the browser launch.
            mblnShowMessage = False
            mblnSendSuccess = True

        Catch ex As UriFormatException
            mblnSendSuccess = False
            mblnShowMessage = True
            mstrSendMessage = clsNLS.NLS.GetTranslation(139) + ControlChars.NewLine + ControlChars.NewLine + clsNLS.NLS.GetTranslation(140)
        Catch ex As Exception
            mblnSendSuccess = False
            mblnShowMessage = True
            mstrSendMessage = clsNLS.NLS.GetTranslation(139) + ControlChars.NewLine + ControlChars.NewLine + ex.Message + ControlChars.NewLine + ControlChars.NewLine + ex.StackTrace
        Finally
            ' The worker owns the image passed from GetImage and disposes it on every path,
            ' including the early returns.
            If objImage IsNot Nothing Then objImage.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Login
    ''' </summary>
    ''' <param name="blnShowMessage"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Login(ByVal blnShowMessage As Boolean, ByVal objServer As clsMantisServer) As Boolean

        Try

            ' This runs on the UI thread through Invoke from the worker. The dialog is prefilled
            ' from the current fields, and blnShowMessage tells it whether to show its message.
            Using objfrmMantisLogin As New frmMantisLogin

                objfrmMantisLogin.ShowMessage = blnShowMessage
                objfrmMantisLogin.UserName = mstrUserName
                objfrmMantisLogin.Password = mstrPassword
                objfrmMantisLogin.RememberUser = mblnRememberUser

                'Hide progress
                RaiseHideProgress()

                ' Cancelling clears both flags, so SendComplete shows no message and reports
                ' failure.
                If objfrmMantisLogin.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                    mblnSendSuccess = False
                    mblnShowMessage = False
                    Return False
                End If

                mstrUserName = objfrmMantisLogin.UserName
                mstrPassword = objfrmMantisLogin.Password
                mblnRememberUser = objfrmMantisLogin.RememberUser

            End Using

            'Show progress
            RaiseShowProgress(objServer.URL)

            Return True

        Catch ex As Exception
            mblnSendSuccess = False
            mblnShowMessage = True
            mstrSendMessage = clsNLS.NLS.GetTranslation(139)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Select project
    ''' </summary>
    ''' <param name="objServer"></param>
    ''' <param name="objProjects"></param>
    ''' <param name="objMantisConnect"></param>
    ''' <param name="strUserName"></param>
    ''' <param name="strPassword"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SelectProject(ByVal objServer As clsMantisServer, ByVal objProjects() As RallaLin.Mantis.MantisConnect.ProjectData, ByVal objMantisConnect As RallaLin.Mantis.MantisConnect.MantisConnect, ByVal strUserName As String, ByVal strPassword As String) As Boolean

        Try

            ' Like Login, this runs on the UI thread through Invoke; it hides the progress while
            ' the dialog is open and shows it again once a choice is made.
            Using objfrmMantisSelectProject As New frmMantisSelectProject(objProjects, objMantisConnect, strUserName, strPassword)

                'Hide progress
                RaiseHideProgress()

                If objfrmMantisSelectProject.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                    mblnSendSuccess = False
                    mblnShowMessage = False
                    Return False
                End If

                mstrSelectedProjectID = objfrmMantisSelectProject.SelectedProjectID
                mstrSelectedProjectName = objfrmMantisSelectProject.SelectedProjectName
                mstrSelectedCategory = objfrmMantisSelectProject.SelectedCategory

            End Using

            'Show progress
            RaiseShowProgress(objServer.URL)

            Return True

        Catch ex As Exception
            mblnSendSuccess = False
            mblnShowMessage = True
            mstrSendMessage = clsNLS.NLS.GetTranslation(139)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Send callback
    ''' </summary>
    ''' <param name="result"></param>
    ''' <remarks></remarks>
    Private Sub SendCallback(ByVal result As System.IAsyncResult)
        ' EndInvoke must be called on the same delegate to finish the asynchronous call. This runs
        ' on a thread-pool thread, so the completion work is moved to the UI thread with Invoke
        ' before any control is touched.
        mobjSend.EndInvoke(result)
        Me.Invoke(mobjSendComplete)
    End Sub

    ''' <summary>
    ''' Send complete
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SendComplete()

        Try

            ' The bug number box is updated only on success, so a later send can attach to the
            ' issue just created.
            If mblnSendSuccess Then
                numAttachBugID.Value = mintReturnBugID
            End If

            'Hide progress
            RaiseHideProgress()

            RaiseEndSending(mblnSendSuccess)

            If mblnShowMessage Then
                MessageBox.Show(mstrSendMessage, "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

End Class
