' Uploads a captured screenshot as a PNG attachment to an artifact through the server's Import web
' service, then opens that artifact's page in the default browser. A Send click reads the image
' and form values on the UI thread and starts the worker Send overload asynchronously through a
' delegate. The worker uses Invoke to run the login and project dialogs on the UI thread. The
' outcome passes back through the success, show-message and message fields, which SendComplete
' reads after SendCallback has ended the call and returned to the UI thread.
Imports System.Net
Imports System.IO

Public Class uctlSpiraTestServerControl

    'Spira Test variables
    Private Delegate Sub SendCompleteDelegate()
    ''' <summary>
    ''' Matches the worker Send overload so that BeginInvoke can run it on a thread-pool thread.
    ''' </summary>
    Private Delegate Sub SendDelegate(ByVal objImage As Image, ByVal objServer As clsSpiraTestServer, ByVal intArtifactType As SpiraTestService.ArtifactType, ByVal intObjectID As Integer, ByVal strComment As String)
    ''' <summary>
    ''' Login and SelectProject show dialogs, so the worker calls them through these delegates with
    ''' Control.Invoke, which runs them on the UI thread and hands back their Boolean.
    ''' </summary>
    Private Delegate Function LoginDelegate(ByVal blnShowMessage As Boolean, ByVal objServer As clsSpiraTestServer) As Boolean
    Private Delegate Function SelectProjectDelegate(ByVal objServer As clsSpiraTestServer, ByVal objSpiraTestService As SpiraTestService.Import) As Boolean

    ''' <summary>
    ''' Created once in the constructor and reused. SendCallback must call EndInvoke on this same
    ''' instance, because it is the one that began the call.
    ''' </summary>
    Private mobjSend As SendDelegate
    Private mobjSendCallback As AsyncCallback
    Private mobjSendComplete As SendCompleteDelegate
    Private mobjLogin As LoginDelegate
    Private mobjSelectProject As SelectProjectDelegate
    ''' <summary>
    ''' Outcome of the last worker run, set by the worker or the dialogs and read by SendComplete.
    ''' Every exit path of the worker sets the success and show-message flags before returning.
    ''' </summary>
    Private mblnSendSuccess As Boolean
    Private mblnShowMessage As Boolean
    Private mstrSendMessage As String
    ''' <summary>
    ''' Credentials and remember choice, either preloaded from the server settings or entered in the
    ''' login dialog. They are shared between the worker loop and Login.
    ''' </summary>
    Private mstrUserName As String
    Private mstrPassword As String
    Private mblnRememberUser As Boolean
    ''' <summary>
    ''' Set by SelectProject on the UI thread before the worker connects to the project.
    ''' </summary>
    Private mintProjectID As Integer

    Private Sub cmdSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSend.Click
        Try
            Me.Send()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        clsNLS.NLS.Translate(CType(Me, Control))

        mobjSend = New SendDelegate(AddressOf Send)
        mobjSendCallback = New AsyncCallback(AddressOf SendCallback)
        mobjSendComplete = New SendCompleteDelegate(AddressOf SendComplete)
        mobjLogin = New LoginDelegate(AddressOf Login)
        mobjSelectProject = New SelectProjectDelegate(AddressOf SelectProject)

        ' The order here is the combo order, and index 0 makes Incident the default type.
        cmbType.Items.Add(New clsTypeItem(SpiraTestService.ArtifactType.Incident, "Incident"))
        cmbType.Items.Add(New clsTypeItem(SpiraTestService.ArtifactType.Task, "Task"))
        cmbType.Items.Add(New clsTypeItem(SpiraTestService.ArtifactType.Requirement, "Requirement"))
        cmbType.Items.Add(New clsTypeItem(SpiraTestService.ArtifactType.Release, "Release"))
        cmbType.Items.Add(New clsTypeItem(SpiraTestService.ArtifactType.TestCase, "Test Case"))
        cmbType.Items.Add(New clsTypeItem(SpiraTestService.ArtifactType.TestSet, "Test Set"))
        cmbType.Items.Add(New clsTypeItem(SpiraTestService.ArtifactType.TestStep, "Test Step"))
        cmbType.Items.Add(New clsTypeItem(SpiraTestService.ArtifactType.TestRun, "Test Run"))
        cmbType.SelectedIndex = 0

    End Sub

    Private Sub Send()

        Try

            ' If Server holds a different clsServer type, CType throws, and the Catch below
            ' reports the error.
            Dim objServer As clsSpiraTestServer = CType(Server, clsSpiraTestServer)

            RaiseBeginSending(objServer.ServerName)
            RaiseShowProgress(objServer.URL)

            ' The image and control values are read here because the worker must not touch
            ' controls. BeginInvoke returns at once, and SendCallback runs when the worker
            ' finishes.
            mobjSend.BeginInvoke(Me.GetImage(), objServer, CType(cmbType.SelectedItem, clsTypeItem).Type, CInt(numAttachIssueID.Value), txtComment.Text, mobjSendCallback, Nothing)

        Catch ex As Exception

            clsGEH.ErrorHandler(ex, Me)

        End Try

    End Sub

    ''' <summary>
    ''' Authenticates, asks for a project, checks the artifact, uploads the PNG and opens the
    ''' browser, stopping at the first failure after recording the outcome fields.
    ''' </summary>
    Private Sub Send(ByVal objImage As Image, ByVal objServer As clsSpiraTestServer, ByVal intArtifactType As SpiraTestService.ArtifactType, ByVal intObjectID As Integer, ByVal strComment As String)

        Try

            Dim objSpiraTestService As New SpiraTestService.Import
            objSpiraTestService.Url = objServer.URL & "/Services/Import.asmx"
            ' A fresh cookie container keeps the session cookie set by Authenticate for the calls
            ' that follow.
            objSpiraTestService.CookieContainer = New Net.CookieContainer()
            If objServer.UseProxy Then objSpiraTestService.Proxy = New Net.WebProxy(objServer.ProxyAddress, objServer.ProxyPort)
            Dim blnConnected As Boolean = False
            Dim blnAuthenticated As Boolean = False

            ' With saved login on, the remember flag starts True, so a successful login keeps the
            ' setting. Otherwise the dialog starts empty with remember off.
            If objServer.UseLoginUser Then
                'Preload cached user data
                mblnRememberUser = True
                mstrUserName = objServer.UserName
                mstrPassword = objServer.Password
            Else
                mblnRememberUser = False
                mstrUserName = ""
                mstrPassword = ""
            End If

            Dim blnSuccess As Boolean
            ' With saved login on, the first pass authenticates with the stored name and password
            ' and shows no dialog. If that fails, the next pass shows the dialog with its message
            ' flag set and an empty password. With saved login off, every pass shows the dialog,
            ' and the first one has no message.
            Do While Not blnSuccess

                If Not blnAuthenticated AndAlso objServer.UseLoginUser Then
                    'Pre-cache user information
                    mstrUserName = objServer.UserName
                    mstrPassword = objServer.Password
                Else
                    ' A False result means the user cancelled or Login failed, and Login has
                    ' already set the outcome fields.
                    If Not CBool(Me.Invoke(mobjLogin, New Object() {blnConnected, objServer})) Then Exit Sub
                End If

                ' A rejected login either returns False or raises SoapHeaderException. In both
                ' cases control reaches the flags below and the loop returns to the dialog.
                Try
                    'Authenticate user
                    blnSuccess = objSpiraTestService.Authenticate(mstrUserName, mstrPassword)

                    'Once authenticated, cache the login user setting and data
                    If blnSuccess Then
                        ' Credentials are written back and the settings saved only after a
                        ' success, so a failed attempt never overwrites the stored login.
                        objServer.UseLoginUser = mblnRememberUser
                        If mblnRememberUser Then
                            objServer.UserName = mstrUserName
                            objServer.Password = mstrPassword
                        End If
                        clsSettings.SaveSettings()
                    End If

                Catch ex As System.Web.Services.Protocols.SoapHeaderException

                    'Incorrect username/password - do nothing here, we'll just try again

                Catch ex As System.Net.WebException

                    ' A network failure ends the send at once instead of returning to the dialog.
                    mblnSendSuccess = False
                    mblnShowMessage = True
                    mstrSendMessage = clsNLS.NLS.GetTranslation(139) & _
                       ControlChars.NewLine & ControlChars.NewLine & _
                       clsNLS.NLS.GetTranslation(166) '[Could not find the server]

                    Exit Sub

                Catch ex As Exception

                    mblnSendSuccess = False
                    mblnShowMessage = True

                    Dim strMessage As String
                    ' An 800-character message becomes its first 500 characters followed by "
                    ' ...".
                    If ex.Message.Length > 500 Then
                        strMessage = ex.Message.Substring(0, 500) & " ..."
                    Else
                        strMessage = ex.Message
                    End If

                    mstrSendMessage = clsNLS.NLS.GetTranslation(139) & _
                        ControlChars.NewLine & ControlChars.NewLine & _
                        strMessage
                    Exit Sub

                End Try

                ' Reached after every attempt that did not exit, whether it succeeded or not.
                ' Setting these flags makes any next pass show the dialog with its message.
                blnConnected = True
                mstrPassword = "" 'An empty password is used after the first login
                blnAuthenticated = True

            Loop

            'Get image
            Dim objMemoryStream As New MemoryStream(objImage.Size.Height * objImage.Size.Width)
            Dim blnImage As Byte()
            ' The stream starts with a capacity of height times width bytes, for example 480000
            ' for an 800x600 image, and grows if the PNG is larger. ToArray copies the encoded
            ' bytes before the stream is closed.
            Try
                objImage.Save(objMemoryStream, System.Drawing.Imaging.ImageFormat.Png)
                blnImage = objMemoryStream.ToArray()
                objMemoryStream.Close()
            Finally
                If objMemoryStream IsNot Nothing Then
                    CType(objMemoryStream, IDisposable).Dispose()
                End If
            End Try

            'Select Project
            If Not CBool(Me.Invoke(mobjSelectProject, New Object() {objServer, objSpiraTestService})) Then Exit Sub
            ' SelectProject has set mintProjectID during the Invoke just above, and its dialog
            ' used this same authenticated service object.
            objSpiraTestService.ConnectToProject(mintProjectID)

            'Verify that the object exists
            Try

                'Check that the object exists; the service looks up incidents only, so other
                ' types are checked by AddAttachment below
                If intArtifactType = SpiraTestService.ArtifactType.Incident Then objSpiraTestService.RetrieveIncidentById(intObjectID)

            Catch ex As Exception

                ' Any failure of the incident lookup, not only a missing ID, is reported as an
                ' unknown artifact.
                mblnSendSuccess = False
                mblnShowMessage = True
                mstrSendMessage = clsNLS.NLS.GetTranslation(139) & _
                    ControlChars.NewLine & ControlChars.NewLine & _
                    clsNLS.NLS.GetTranslation(274) '[The artifact ID specified could not be found!]
                Exit Sub

            End Try

            'Add attachment
            objSpiraTestService.AddAttachment("Screenshot.png", strComment, -1, blnImage, intObjectID, intArtifactType)
            ' If AddAttachment throws, the outer Catch reports the message with its stack trace
            ' and no browser opens.
            objSpiraTestService.Disconnect()

            'Get URL
            Dim strURL As String = String.Empty
            ' Each of the eight types offered in the combo has a case. For example, incident ID 42
            ' opens the server URL followed by /IncidentDetails.aspx?incidentId=42.
            Select Case intArtifactType
                Case SpiraTestService.ArtifactType.Incident
                    strURL = "/IncidentDetails.aspx?incidentId="
                Case SpiraTestService.ArtifactType.Release
                    strURL = "/ReleaseDetails.aspx?releaseId="
                Case SpiraTestService.ArtifactType.Requirement
                    strURL = "/RequirementDetails.aspx?requirementId="
                Case SpiraTestService.ArtifactType.TestCase
                    strURL = "/TestCaseDetails.aspx?testCaseId="
                Case SpiraTestService.ArtifactType.TestRun
                    strURL = "/TestRunDetails.aspx?testRunId="
                Case SpiraTestService.ArtifactType.TestSet
                    strURL = "/TestSetDetails.aspx?testSetId="
                Case SpiraTestService.ArtifactType.TestStep
                    strURL = "/TestStepDetails.aspx?testStepId="
                Case SpiraTestService.ArtifactType.Task
                    strURL = "/TaskDetails.aspx?taskId="
            End Select

            'Launch Spira Test
            Dim strBrowserPath As String = clsHelper.GetDefaultBrowserPath()
            If File.Exists(strBrowserPath) Then
                ' The Using block only releases the Process handle; the browser keeps running.
                Using objBrowserProcess As System.Diagnostics.Process = System.Diagnostics.Process.Start(strBrowserPath, objServer.URL & strURL & intObjectID)
                End Using
            Else
                mblnSendSuccess = False
                mblnShowMessage = True
                mstrSendMessage = clsNLS.NLS.GetTranslation(209) & ControlChars.NewLine & ControlChars.NewLine & _
                    clsNLS.NLS.GetTranslation(142) '[Spira Test cannot be launched because no valid browser could be found!]
                Exit Sub
            End If

            ' Success is recorded only once the browser has started, so a missing browser is
            ' reported as a failed send even though the attachment was uploaded.
            mblnShowMessage = False
            mblnSendSuccess = True

        Catch ex As System.UriFormatException

            mblnSendSuccess = False
            mblnShowMessage = True
            mstrSendMessage = clsNLS.NLS.GetTranslation(139) & _
                    ControlChars.NewLine & ControlChars.NewLine & _
                    clsNLS.NLS.GetTranslation(140) '[URL format is incorrect.]

        Catch ex As Exception

            mblnSendSuccess = False
            mblnShowMessage = True
            mstrSendMessage = clsNLS.NLS.GetTranslation(139) & _
                ControlChars.NewLine & ControlChars.NewLine & _
                ex.Message & ControlChars.NewLine & ControlChars.NewLine & _
                ex.StackTrace

        Finally
            ' The worker owns the image it was given and disposes it on every path, including the
            ' early Exit Sub returns.
            If objImage IsNot Nothing Then objImage.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread through Invoke and hides the progress display while the dialog is
    ''' open. Cancel returns False with no message. OK copies the entered name, password and
    ''' remember choice back for the worker and shows progress again.
    ''' </summary>
    Private Function Login(ByVal blnShowMessage As Boolean, ByVal objServer As clsSpiraTestServer) As Boolean

        Try

            Dim frm As New frmSpiraTestLogin
            Try
                frm.ShowMessage = blnShowMessage
                frm.UserName = mstrUserName
                frm.Password = mstrPassword
                frm.RememberUser = mblnRememberUser
                RaiseHideProgress()
                If frm.ShowDialog() <> DialogResult.OK Then
                    mblnSendSuccess = False
                    mblnShowMessage = False
                    Return False
                Else
                    mstrUserName = frm.UserName
                    mstrPassword = frm.Password
                    mblnRememberUser = frm.RememberUser
                End If
            Finally
                If frm IsNot Nothing Then
                    CType(frm, IDisposable).Dispose()
                End If
            End Try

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
    ''' Runs on the UI thread through Invoke, and the dialog receives the authenticated service
    ''' object. OK stores the chosen project ID, and cancel returns False without a message.
    ''' </summary>
    Private Function SelectProject(ByVal objServer As clsSpiraTestServer, ByVal objSpiraTestService As SpiraTestService.Import) As Boolean

        Try

            Dim frm As New frmSpiraTestSelectProject(objSpiraTestService)
            Try
                RaiseHideProgress()
                If frm.ShowDialog() <> DialogResult.OK Then
                    mblnSendSuccess = False
                    mblnShowMessage = False
                    Return False
                Else
                    mintProjectID = frm.SelectedProjectID
                End If
            Finally
                If frm IsNot Nothing Then
                    CType(frm, IDisposable).Dispose()
                End If
            End Try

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
    ''' Runs on a thread-pool thread when the worker ends. EndInvoke completes the asynchronous
    ''' call, then Invoke moves SendComplete to the UI thread, because it raises events and shows a
    ''' message box.
    ''' </summary>
    Private Sub SendCallback(ByVal result As IAsyncResult)
        mobjSend.EndInvoke(result)
        Me.Invoke(mobjSendComplete)
    End Sub

    Private Sub SendComplete()

        Try

            RaiseHideProgress()
            ' EndSending is raised before any message box is shown, so the host learns the outcome
            ' while the box is still open.
            RaiseEndSending(mblnSendSuccess)

            If mblnShowMessage Then
                MessageBox.Show(mstrSendMessage, "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception

            clsGEH.ErrorHandler(ex, Me)

        End Try

    End Sub

End Class

''' <summary>
''' Combo item that pairs an artifact type with its label. ToString returns the label so the combo
''' box can display it, while Send reads Type from the selected item.
''' </summary>
Friend Class clsTypeItem
    Private mintType As SpiraTestService.ArtifactType
    Private mstrText As String
    Public ReadOnly Property Type() As SpiraTestService.ArtifactType
        Get
            Return mintType
        End Get
    End Property
    Public Sub New(ByVal intType As SpiraTestService.ArtifactType, ByVal strText As String)
        mintType = intType
        mstrText = strText
    End Sub
    Public Overrides Function ToString() As String
        Return mstrText
    End Function
End Class
