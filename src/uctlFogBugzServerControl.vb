' Uploads the current image to a server as a URL-encoded base64 PNG, then opens the default
' browser on a page that attaches that screenshot to a new case or an existing one. Send takes the
' server, fixes the send option and case number, and hands the post body to a browser form.
' Callbacks from that form hide it while data moves, read back the screenshot index and build the
' follow-up URL. Every path that finishes a send goes through SendComplete. SendComplete detaches
' the handlers, disposes the form and raises the end event that pairs with the begin event raised
' in Send.
Imports System.Drawing.Imaging
Imports System.Web

Public Class uctlFogBugzServerControl
    Inherits uctlServerControl

#Region "Windows Form Designer generated code"
    Public Sub New()
        MyBase.New()

        InitializeComponent()
        clsNLS.NLS.Translate(Me)
    End Sub
#End Region

    ''' <summary>
    ''' Typing a case number implies attaching to an existing case, so entering the box selects that
    ''' option.
    ''' </summary>
    Private Sub numAttachCaseNumber_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAttachCaseNumber.Enter
        Try
            optSendAttach.Checked = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub optSubmitAttach_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSendAttach.CheckedChanged
        Try
            If optSendAttach.Checked Then
                ' Focusing the box raises Enter, which sets Checked to True again. Because the
                ' value does not change, this raises no further CheckedChanged and cannot loop.
                numAttachCaseNumber.Focus()
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private mfrmFogBugzSend As frmFogBugzSend
    Private mobjSendServer As clsFogBugzServer

    ''' <summary>
    ''' The option and case number are captured in Send and read later in the Completed callback.
    ''' They keep the values chosen at send time even if the controls change meanwhile.
    ''' </summary>
    Private mintSendOption As enumSendOption
    Private mintSendCaseNumber As Integer

    Public Enum enumSendOption
        Edit = 1
        NewCase = 2
    End Enum

    Private Sub cmdSend_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSend.Click
        Try
            Send()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub Send()
        Try
            ' The server is held in a field because the Sending and Completed callbacks need its
            ' URL after Send has returned.
            mobjSendServer = Server

            RaiseBeginSending(mobjSendServer.ServerName)

            If optSendNew.Checked Then
                mintSendOption = enumSendOption.NewCase
                mintSendCaseNumber = 0
            Else
                mintSendOption = enumSendOption.Edit
                mintSendCaseNumber = Convert.ToInt32(numAttachCaseNumber.Value)
            End If

            Dim strPost As String = "pg=pgSubmitScreenshot&fSaveOnly=1&cImageFragments=1&base64png1="
            Using objImage As Image = GetImage
                ' Base64 text can contain +, / and =, which would be misread in a form-encoded
                ' body, so the image text is URL-encoded. The image is disposed once it has been
                ' encoded.
                strPost = strPost & HttpUtility.UrlEncode(clsHelper.ImageToBase64(objImage, ImageFormat.Png))
            End Using

            mfrmFogBugzSend = New frmFogBugzSend
            AddHandler mfrmFogBugzSend.Sending, AddressOf mfrmFogBugzSend_Sending
            AddHandler mfrmFogBugzSend.Completed, AddressOf mfrmFogBugzSend_Completed
            ' These handlers stay attached until SendComplete removes them, and the form is kept
            ' in a field so SendComplete can reach it.
            AddHandler mfrmFogBugzSend.FormClosed, AddressOf mfrmFogBugzSend_FormClosed

            mfrmFogBugzSend.Navigate(mobjSendServer.URL, strPost)

        Catch ex As UriFormatException

            ' A server URL that cannot be parsed ends the send as a failure before the message box
            ' is shown.
            SendComplete(False)
            MessageBox.Show(clsNLS.NLS.GetTranslation(139) + vbCrLf + vbCrLf + clsNLS.NLS.GetTranslation(140), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub mfrmFogBugzSend_Sending(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' The browser form is hidden while the upload runs, and the progress display takes its
            ' place.
            mfrmFogBugzSend.Hide()
            RaiseShowProgress(mobjSendServer.URL)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub mfrmFogBugzSend_Completed(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            RaiseHideProgress()

            Dim intScreenshotIndex As Integer = mfrmFogBugzSend.GetScreenshotIndex()

            ' An index of -1 means no screenshot was found in the response. The browser form is
            ' shown again, and the send stays open with its handlers attached.
            If Not intScreenshotIndex = -1 Then
                ' For index 7, editing case 123, the URL becomes
                ' URL?pg=pgSubmitScreenshot&ixScreenshot=7&fNewCase=0&fReply=0&ixBug=123.
                Dim strURL As String = mobjSendServer.URL & "?pg=pgSubmitScreenshot&ixScreenshot=" & intScreenshotIndex.ToString

                Select Case mintSendOption

                    Case enumSendOption.Edit
                        'Edit
                        strURL = strURL & "&fNewCase=0&fReply=0&ixBug=" & mintSendCaseNumber.ToString

                    Case enumSendOption.NewCase
                        strURL = strURL & "&fNewCase=1"

                End Select

                Dim strBrowserPath As String = clsHelper.GetDefaultBrowserPath()

                If System.IO.File.Exists(strBrowserPath) Then
                    ' The Using block releases only the Process object. The browser keeps running.
                    Using objBrowserProcess As Process = Process.Start(strBrowserPath, strURL)
                    End Using
                    SendComplete(True)
                Else
                    SendComplete(False)
                    MessageBox.Show(clsNLS.NLS.GetTranslation(141) + vbCrLf + vbCrLf + clsNLS.NLS.GetTranslation(142), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                mfrmFogBugzSend.Show()
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub mfrmFogBugzSend_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        Try
            ' Closing the browser form counts as a failed send.
            SendComplete(False)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub SendComplete(ByVal blnSuccess As Boolean)

        Try
            ' The handlers are removed before Dispose so that events raised while the form is torn
            ' down cannot re-enter these callbacks and call SendComplete twice.
            RemoveHandler mfrmFogBugzSend.Sending, AddressOf mfrmFogBugzSend_Sending
            RemoveHandler mfrmFogBugzSend.Completed, AddressOf mfrmFogBugzSend_Completed
            RemoveHandler mfrmFogBugzSend.FormClosed, AddressOf mfrmFogBugzSend_FormClosed

            mfrmFogBugzSend.Dispose()

            RaiseEndSending(blnSuccess)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

End Class
