' Sends a screenshot as a PNG attachment on a comment to an existing issue on a Gemini server
' without blocking the UI. The send button calls Send(), which raises the progress events and
' starts the worker overload through a delegate's BeginInvoke. The worker logs in, uploads the
' comment, opens the issue in the default browser and records the outcome in shared fields. Login
' dialogs are marshalled back to the UI thread with Invoke. SendCallback ends the async call and
' invokes SendComplete on the UI thread, which hides progress, raises the end event and shows any
' stored message.
Imports CounterSoft.Gemini.Commons
Imports CounterSoft.Gemini.Services
Imports System.Web.Services.Protocols

Public Class uctlGeminiServerControl
	Inherits uctlServerControl

	''' <summary>
	''' The delegates are created once in the constructor, so the same SendDelegate instance both
	''' begins and ends each asynchronous call.
	''' </summary>
	Private mobjSend As SendDelegate
	Private mobjSendCallback As AsyncCallback
	Private mobjSendComplete As SendCompleteDelegate
	Private mobjLogin As LoginDelegate
	''' <summary>
	''' Outcome fields are written by the worker and by Login, then read by SendComplete on the UI
	''' thread after EndInvoke returns.
	''' </summary>
	Private mblnSendSuccess As Boolean
	Private mblnShowMessage As Boolean
	Private mstrSendMessage As String
	''' <summary>
	''' Credentials are shared between the worker loop and Login; Login fills its form from them and
	''' writes the user's input back.
	''' </summary>
	Private mstrUserName As String
	Private mstrPassword As String
	Private mblnRememberUser As Boolean

	Public Sub New()
		MyBase.new()

		'Required for Windows Form Designer
		InitializeComponent()

		'NLS
		clsNLS.NLS.Translate(Me)

		mobjSend = AddressOf Send
		mobjSendCallback = AddressOf SendCallback
		mobjSendComplete = AddressOf SendComplete
		mobjLogin = AddressOf Login
	End Sub

	Private Sub cmdSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSend.Click
		Try
			Send()
		Catch ex As Exception
			clsGEH.ErrorHandler(ex, Me)
		End Try
	End Sub

#Region "Send methods"
	Private Sub Send()

		Try
			Dim objServer As clsGeminiServer = Server

			'Puplish event
			'on the UI thred
			RaiseBeginSending(objServer.ServerName)
			RaiseShowProgress(objServer.URL)

			' GetImage and the control values are read here on the UI thread before the call
			' starts. The worker then owns the image and disposes it.
			mobjSend.BeginInvoke(GetImage, objServer, numIssueID.Value, txtComment.Text,  _
				mobjSendCallback, Nothing)
		Catch ex As Exception
			clsGEH.ErrorHandler(ex, Me)
		End Try
	End Sub

	Private Sub Send(ByVal objImage As Image, ByVal objServer As clsGeminiServer, ByVal intIssueID As Integer, ByVal strComment As String)

		Try

			Dim objGeminiWebServices As New ServiceManager(objServer.URL & "/webservices")
			If objServer.UseProxy Then
				objGeminiWebServices.SetProxyServer(objServer.ProxyAddress & ":" & objServer.ProxyPort)
			End If

			Dim blnShowLogin As Boolean = False
			Dim objUser As UserEN
			Dim blnLoginSuceeded As Boolean = False

			' Stored credentials are used for the first attempt. Without a login user the fields
			' start empty, so the dialog opens blank.
			If objServer.UseLoginUser Then
				mblnRememberUser = True
				mstrUserName = objServer.UserName
				mstrPassword = objServer.Password
			Else
				mblnRememberUser = False
				mstrUserName = ""
				mstrPassword = ""
			End If

			' Loops until the service reports a nonzero user ID. With a stored login user, the
			' first pass tries the saved credentials without asking. Every later pass, and every
			' pass without a stored user, asks through Login, and cancelling there ends the send.
			While (objGeminiWebServices.UserID = 0)
				
				If Not blnLoginSuceeded AndAlso objServer.UseLoginUser Then
					mstrUserName = objServer.UserName
					mstrPassword = objServer.Password
				Else
					' Invoke is required because Login shows a form and this method runs on a
					' thread-pool thread.
					If Not CBool(Invoke(mobjLogin, blnShowLogin, objServer)) Then
						Return
					End If
				End If

				If objGeminiWebServices.SetAuthenticationTokenOnAllServices(mstrUserName, mstrPassword) Then
					Try
						objUser = objGeminiWebServices.AuthorisationServices.LogIn(mstrUserName, mstrPassword)
						If objUser.UserID > 0 Then
							objGeminiWebServices.UserID = objUser.UserID
							' After a successful login, the remember choice and, if set, the
							' credentials are copied onto the server and the settings are saved,
							' so the next send can skip the dialog.
							objServer.UseLoginUser = mblnRememberUser
							If mblnRememberUser Then
								objServer.UserName = mstrUserName
								objServer.Password = mstrPassword
							End If
							clsSettings.SaveSettings()
						End If
					Catch ex As SoapHeaderException
					Catch ex As System.Net.WebException
						mblnSendSuccess = False
						mblnShowMessage = True
						mstrSendMessage = clsNLS.NLS.GetTranslation(139) & vbCrLf & vbCrLf & _
							clsNLS.NLS.GetTranslation(166)
						Return
					Catch ex As Exception
						mblnSendSuccess = False
						mblnShowMessage = True

						Dim strMessage As String
						If ex.Message.Length > 500 Then
							strMessage = ex.Message.Substring(0, 500) & " ..."
						Else
							strMessage = ex.Message
						End If

						mstrSendMessage = clsNLS.NLS.GetTranslation(139) & vbCrLf & vbCrLf & _
							strMessage

						Return
					End Try
				End If

				' Reached after each attempt. If the login failed, the next pass shows the dialog
				' with its message flag set and the password cleared, while the user name is kept.
				blnShowLogin = True
				mstrPassword = ""
				blnLoginSuceeded = True

			End While

			Dim imgSize As Size
			Dim objMemoryStream As IO.MemoryStream
			Dim imgBuffer() As Byte
			Dim objIssue As New IssueEN
			Dim objComment As IssueCommentEN

			imgSize = objImage.Size
			' The pixel count only sets the stream's starting capacity; the PNG bytes are taken
			' with ToArray, which still works after Close.
			objMemoryStream = New IO.MemoryStream(imgSize.Height * imgSize.Width)
			objImage.Save(objMemoryStream, System.Drawing.Imaging.ImageFormat.Png)

			objMemoryStream.Close()
			imgBuffer = objMemoryStream.ToArray()

			objIssue = objGeminiWebServices.IssueServices.GetIssue(0, intIssueID)

			' If the returned issue's ID differs from the one requested, the send ends with a
			' message and no comment is created.
			If objIssue.IssueID <> intIssueID Then
				mblnSendSuccess = False
				mblnShowMessage = True
				mstrSendMessage = clsNLS.NLS.GetTranslation(165)
				Return
			End If

			objComment = New IssueCommentEN
			objComment.IssueID = intIssueID
			objComment.ProjectID = objIssue.ProjectID
			objComment.Comment = strComment
			' The comment carries the PNG as its attachment, is tied to the same project and
			' issue, and is posted under the logged-in user ID.
			objComment.State = BaseEN.EntityState.Add

			objComment.Attachment = New FileEN
			objComment.Attachment.ContentLength = imgBuffer.Length
			objComment.Attachment.ContentType = "image/png"
			objComment.Attachment.FileName = clsNLS.NLS.GetTranslation(154) & ".png"
			objComment.Attachment.ProjectID = objComment.ProjectID
			objComment.Attachment.IssueID = objComment.IssueID
			objComment.Attachment.FileData = imgBuffer

			objComment.UserID = objGeminiWebServices.UserID

			objGeminiWebServices.IssueServices.CreateComment(objComment)

			Dim strBrowserPath As String = clsHelper.GetDefaultBrowserPath()
			' The issue page opens only when a default browser executable is found; otherwise the
			' send is reported as failed, although the comment was already created.
			If IO.File.Exists(strBrowserPath) Then
				Dim strAgrument As String = _
				objServer.URL & "/Default.aspx?p=" & objIssue.ProjectID.ToString() & "&i=" & intIssueID.ToString()
				Using objBrowserProcess As Process = Process.Start(strBrowserPath, strAgrument)
				End Using
			Else
				mblnSendSuccess = False
				mblnShowMessage = True
				mstrSendMessage = clsNLS.NLS.GetTranslation(209) & vbCrLf & vbCrLf & _
					clsNLS.NLS.GetTranslation(142)
				Return
			End If

			' Success is recorded only after every step above finished without returning early.
			mblnShowMessage = False
			mblnSendSuccess = True

		Catch ex As UriFormatException
			mblnSendSuccess = False
			mblnShowMessage = True
			mstrSendMessage = clsNLS.NLS.GetTranslation(139) & vbCrLf & vbCrLf & _
				clsNLS.NLS.GetTranslation(140)
		Catch ex As Exception
			mblnSendSuccess = False
			mblnShowMessage = True
			mstrSendMessage = clsNLS.NLS.GetTranslation(139) & vbCrLf & vbCrLf & _
			ex.Message() & vbCrLf & vbCrLf & ex.StackTrace
		Finally
			' Runs on every path, including early returns, because the worker owns the image.
			If objImage IsNot Nothing Then objImage.Dispose()
		End Try

	End Sub

	''' <summary>
	''' Runs on the UI thread through Invoke. It returns False on cancel (no message) or on error
	''' (generic message), and either result stops the worker.
	''' </summary>
	Private Function Login(ByVal blnShowMessage As Boolean, ByVal objServer As clsGeminiServer) As Boolean
		Try
			Using objfrmGeminiLogin As New frmGeminiLogin
				With objfrmGeminiLogin
					.ShowMessage = blnShowMessage
					.UserName = mstrUserName
					.Password = mstrPassword
					.RememberUser = mblnRememberUser
					' Progress is hidden while the dialog is open and shown again only after OK.
					RaiseHideProgress()
					If .ShowDialog() <> Windows.Forms.DialogResult.OK Then
						'user cancelled
						mblnSendSuccess = False
						mblnShowMessage = False
						Return False
					End If
					mstrUserName = .UserName
					mstrPassword = .Password
					mblnRememberUser = .RememberUser
				End With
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

	' Called when the web service call is complete
	' called in the calling thread so return to the UI thread
	' before and accessing the UI
	Private Sub SendCallback(ByVal result As IAsyncResult)
		' EndInvoke must be called on the same delegate instance that began the call.
		mobjSend.EndInvoke(result)
		Invoke(mobjSendComplete)
	End Sub

	Private Sub SendComplete()
		Try
			'send complete
			RaiseHideProgress()
			RaiseEndSending(mblnSendSuccess)

			' mblnShowMessage is False after a completed send or a cancelled login, so no box
			' appears in those cases.
			If mblnShowMessage Then
				MessageBox.Show(mstrSendMessage, "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
			End If
		Catch ex As Exception
			clsGEH.ErrorHandler(ex, Me)
		End Try
	End Sub

#End Region

#Region "Delegates"
	''' <summary>
	''' SendDelegate matches the worker overload's signature, so BeginInvoke can pass the image,
	''' server, issue ID and comment to the worker thread.
	''' </summary>
	Private Delegate Sub SendDelegate(ByVal objImage As Image, ByVal objServer As clsGeminiServer, ByVal intIssueID As Integer, ByVal strComment As String)
	Private Delegate Sub SendCompleteDelegate()
	Private Delegate Function LoginDelegate(ByVal blnShowMessage As Boolean, ByVal objServer As clsGeminiServer) As Boolean
#End Region

End Class
