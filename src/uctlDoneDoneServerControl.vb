''' <summary>
''' Sends an image to an issue-tracking web service, either creating a new issue or adding a comment
''' to an existing issue ID. The Send button calls the parameterless Send, which reads the form
''' choices on the UI thread and starts the worker overload through BeginInvoke. The worker logs in,
''' looping and showing dialogs through Invoke until login succeeds, then encodes the image as PNG.
''' It next calls the service and opens the returned URL in the default browser. Results pass
''' through the shared fields mblnSendSuccess, mblnShowMessage and mstrSendMessage, which
''' SendComplete reads on the UI thread after SendCallback's EndInvoke.
''' </summary>
Public Class uctlDoneDoneServerControl

    Private mobjSend As uctlDoneDoneServerControl.SendDelegate
    Private mobjSendCallback As System.AsyncCallback
    Private mobjSendComplete As uctlDoneDoneServerControl.SendCompleteDelegate
    Private mobjLogin As uctlDoneDoneServerControl.LoginDelegate
    Private mobjSelectProject As uctlDoneDoneServerControl.SelectProjectDelegate
    Private mobjSelectNewIssueDataDelegate As uctlDoneDoneServerControl.SelectNewIssueDataDelegate

    Private mblnSendSuccess As Boolean
    Private mblnShowMessage As Boolean
    Private mstrSendMessage As String

    Private mstrUserName As String
    Private mstrPassword As String
    Private mblnRememberUser As Boolean
    Private mintProjectID As Integer
    Private mintPriorityID As Integer
    Private mintPeopleID As Integer

    Private Enum enumSendType
        NewIssue = 1
        AttachToIssue = 2
    End Enum

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        NLS.Translate(Me)

        mobjSend = New uctlDoneDoneServerControl.SendDelegate(AddressOf Send)
        mobjSendCallback = New System.AsyncCallback(AddressOf SendCallback)
        mobjSendComplete = New uctlDoneDoneServerControl.SendCompleteDelegate(AddressOf SendComplete)
        mobjLogin = New uctlDoneDoneServerControl.LoginDelegate(AddressOf Login)
        mobjSelectProject = New uctlDoneDoneServerControl.SelectProjectDelegate(AddressOf SelectProject)
        mobjSelectNewIssueDataDelegate = New uctlDoneDoneServerControl.SelectNewIssueDataDelegate(AddressOf SelectNewIssueData)

    End Sub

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

    Private Sub txtAttachIssueID_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAttachIssueID.Enter
        Try
            optSendAttach.Checked = True

        Catch ex As Exception
            ErrorHandler(ex, Me)

        End Try
    End Sub

#Region "Send"

    Private Sub Send()
        Try
            Dim objServer As clsDoneDoneServer = Server

            Dim intSendType As enumSendType
            RaiseBeginSending(objServer.ServerName)
            RaiseShowProgress(objServer.URL)

            If optSendNew.Checked Then
                intSendType = enumSendType.NewIssue
            Else
                intSendType = enumSendType.AttachToIssue
            End If

            mobjSend.BeginInvoke(GetImage, objServer, intSendType, CInt(numAttachIssueID.Value), txtComment.Text, mobjSendCallback, Nothing)

        Catch ex As Exception
            ErrorHandler(ex, Me)

        End Try
    End Sub

    Private Sub Send(ByVal objImage As Image, ByVal objServer As clsDoneDoneServer, ByVal intSendType As enumSendType, ByVal intIssueID As Integer, ByVal strComment As String)
        Try
            Dim objDoneDoneServiceManager As New RallaLin.DoneDoneService.DoneDone
            objDoneDoneServiceManager.Url = objServer.URL & "/api/DoneDone.asmx"

            objDoneDoneServiceManager.CookieContainer = New Net.CookieContainer

            If objServer.UseProxy Then
                objDoneDoneServiceManager.Proxy = New System.Net.WebProxy(objServer.ProxyAddress, objServer.ProxyPort)
            End If

            Dim blnIsLoggedIn As Boolean = False
            Dim blnHasSelectedProject As Boolean = False

            If objServer.UseLoginUser Then
                mblnRememberUser = True
                mstrUserName = objServer.UserName
                mstrPassword = objServer.Password
            Else
                mblnRememberUser = False
                mstrUserName = ""
                mstrPassword = ""
            End If

            Dim blnLoginSuccess As Boolean = False
            While blnLoginSuccess = False
                If Not blnHasSelectedProject AndAlso objServer.UseLoginUser Then
                    mstrUserName = objServer.UserName
                    mstrPassword = objServer.Password
                Else
                    If Not CBool(Me.Invoke(mobjLogin, New Object() {blnIsLoggedIn, objServer})) Then
                        Exit Sub
                    End If
                End If

                Try
                    blnLoginSuccess = objDoneDoneServiceManager.Login(mstrUserName, mstrPassword)

                    If blnLoginSuccess Then
                        objServer.UseLoginUser = mblnRememberUser
                        If mblnRememberUser Then
                            objServer.UserName = mstrUserName
                            objServer.Password = mstrPassword
                        End If

                        SaveSettings()
                    End If

                Catch ex As Web.Services.Protocols.SoapHeaderException

                Catch ex As System.Net.WebException
                    mblnSendSuccess = False
                    mblnShowMessage = True
                    mstrSendMessage = NLS.GetTranslation(139) & vbNewLine & vbNewLine & NLS.GetTranslation(166)
                    Exit Sub

                Catch ex As Exception
                    mblnSendSuccess = False
                    mblnShowMessage = True

                    Dim strMessage As String
                    If ex.Message.Length > 500 Then
                        strMessage = ex.Message.Substring(0, 500) & " ..."
                    Else
                        strMessage = ex.Message
                    End If
                    mstrSendMessage = NLS.GetTranslation(139) & vbNewLine & vbNewLine & strMessage
                    Exit Sub

                End Try

                blnIsLoggedIn = True

                mstrPassword = ""
                blnHasSelectedProject = True

            End While

            Dim bytImageData() As Byte
            Using objMemoryStream As New System.IO.MemoryStream(objImage.Size.Height * objImage.Size.Width)
                objImage.Save(objMemoryStream, System.Drawing.Imaging.ImageFormat.Png)

                objMemoryStream.Close()
                bytImageData = objMemoryStream.ToArray
            End Using


            Dim strURL As String = objServer.URL
            Select Case intSendType
                Case enumSendType.NewIssue
                    If Not CBool(Me.Invoke(mobjSelectNewIssueDataDelegate, New Object() {objServer, objDoneDoneServiceManager})) Then
                        Exit Sub
                    End If

                    Dim objRequest As New DoneDoneService.CreateIssueRequest
                    objRequest.ProjectID = mintProjectID
                    objRequest.Title = strComment
                    objRequest.Description = strComment
                    objRequest.PriorityLevelID = mintPriorityID
                    objRequest.ResolverID = mintPeopleID
                    objRequest.RelatedFileName = "Screenshot.png"
                    objRequest.RelatedFile = bytImageData

                    strURL = objDoneDoneServiceManager.CreateIssueForProject(objRequest)

                Case enumSendType.AttachToIssue
                    If Not CBool(Me.Invoke(mobjSelectProject, New Object() {objServer, objDoneDoneServiceManager})) Then
                        Exit Sub
                    End If

                    Dim objRequest As New DoneDoneService.AddCommentToIssueRequest
                    objRequest.ProjectID = mintProjectID
                    objRequest.IssueID = intIssueID
                    objRequest.Description = strComment
                    objRequest.RelatedFileName = "Screenshot.png"
                    objRequest.RelatedFile = bytImageData

                    strURL = objDoneDoneServiceManager.AddCommentToIssue(objRequest)

            End Select

            Dim strBrowserPath As String = GetDefaultBrowserPath()
            If System.IO.File.Exists(strBrowserPath) Then
                Using objBrowserProcess As Process = Process.Start(strBrowserPath, strURL)
                End Using
            Else
                mblnSendSuccess = False
                mblnShowMessage = True

                mstrSendMessage = NLS.GetTranslation(209) & vbNewLine & vbNewLine & NLS.GetTranslation(142)

                Exit Try
            End If

            mblnShowMessage = False
            mblnSendSuccess = True

        Catch ex As System.UriFormatException
            mblnSendSuccess = False
            mblnShowMessage = True
            mstrSendMessage = NLS.GetTranslation(139) & vbNewLine & vbNewLine & NLS.GetTranslation(140)

        Catch ex As Exception
            mblnSendSuccess = False
            mblnShowMessage = True
            mstrSendMessage = NLS.GetTranslation(139) & vbNewLine & vbNewLine & ex.Message & vbNewLine & vbNewLine & ex.StackTrace

        Finally
            If objImage IsNot Nothing Then objImage.Dispose()
        End Try
    End Sub

    Private Function Login(ByVal blnShowMessage As Boolean, ByVal objServer As clsDoneDoneServer) As Boolean
        Try
            Using frmLogin As New frmDoneDoneLogin
                frmLogin.ShowMessage = blnShowMessage
                frmLogin.UserName = mstrUserName
                frmLogin.Password = mstrPassword
                frmLogin.RememberUser = mblnRememberUser

                RaiseHideProgress()
                If Not frmLogin.ShowDialog() = DialogResult.OK Then
                    mblnSendSuccess = False
                    mblnShowMessage = False
                    Return False
                Else
                    mstrUserName = frmLogin.UserName
                    mstrPassword = frmLogin.Password
                    mblnRememberUser = frmLogin.RememberUser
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

    Private Function SelectProject(ByVal objServer As clsDoneDoneServer, ByVal objDoneDoneServiceManager As RallaLin.DoneDoneService.DoneDone) As Boolean
        Try
            Using frmSelectProject As New frmDoneDoneSelectProject(objDoneDoneServiceManager)
                RaiseHideProgress()
                If Not frmSelectProject.ShowDialog() = DialogResult.OK Then
                    mblnSendSuccess = False
                    mblnShowMessage = False
                    Return False
                Else
                    mintProjectID = frmSelectProject.SelectedProjectID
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

    Private Function SelectNewIssueData(ByVal objServer As clsDoneDoneServer, ByVal objDoneDoneServiceManager As RallaLin.DoneDoneService.DoneDone) As Boolean
        Try
            Using frmSelectNewIssueData As New frmDoneDoneSelectNewIssueData(objDoneDoneServiceManager)
                RaiseHideProgress()
                If Not frmSelectNewIssueData.ShowDialog() = DialogResult.OK Then
                    mblnSendSuccess = False
                    mblnShowMessage = False
                    Return False
                Else
                    mintProjectID = frmSelectNewIssueData.SelectedProjectID
                    mintPriorityID = frmSelectNewIssueData.SelectedPriorityID
                    mintPeopleID = frmSelectNewIssueData.SelectedPeopleID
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

    Private Sub SendCallback(ByVal result As IAsyncResult)
        mobjSend.EndInvoke(result)
        Me.Invoke(mobjSendComplete)
    End Sub

    Private Sub SendComplete()
        Try
            RaiseHideProgress()
            RaiseEndSending(mblnSendSuccess)

            If mblnShowMessage Then
                MessageBox.Show(mstrSendMessage, "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            ErrorHandler(ex, Me)

        End Try
    End Sub

    Private Delegate Sub SendDelegate(ByVal objImage As Image, ByVal objServer As clsDoneDoneServer, ByVal intSendType As enumSendType, ByVal intIssueID As Integer, ByVal strComment As String)
    Private Delegate Function LoginDelegate(ByVal blnShowMessage As Boolean, ByVal objServer As clsDoneDoneServer) As Boolean
    Private Delegate Function SelectProjectDelegate(ByVal objServer As clsDoneDoneServer, ByVal objDoneDoneServiceManager As RallaLin.DoneDoneService.DoneDone) As Boolean
    Private Delegate Function SelectNewIssueDataDelegate(ByVal objServer As clsDoneDoneServer, ByVal objDoneDoneServiceManager As RallaLin.DoneDoneService.DoneDone) As Boolean
    Private Delegate Sub SendCompleteDelegate()

#End Region
End Class
