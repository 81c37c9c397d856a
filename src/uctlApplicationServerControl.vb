''' <summary>
''' Sends a captured image to an external program by running the server's command line with the
''' image file path in it. A click calls the parameterless Send, which raises the begin and progress
''' events and starts the two-argument Send on a delegate worker thread. That worker saves the image
''' as a uniquely named PNG in the temp folder and replaces {FILE}, {file} or {File} in the command
''' with the quoted path. It then runs the command and deletes matching temp PNGs older than one
''' hour. Results return through shared flag and message fields, and the callback marshals
''' SendComplete onto the UI thread, which raises the hide and end events and shows any message.
''' </summary>
Public Class uctlApplicationServerControl

    Private mobjSend As SendDelegate
    Private mobjSendCallback As AsyncCallback
    Private mobjSendComplete As SendCompleteDelegate
    Private mblnSendSuccess As Boolean
    Private mblnShowMessage As Boolean
    Private mstrSendMessage As String

    Private Delegate Sub SendDelegate(ByVal objImage As Image, ByVal objServer As clsApplicationServer)
    Private Delegate Sub SendCompleteDelegate()

    Private Sub cmdSend_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles cmdSend.Click
        Try
            Send()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        clsNLS.NLS.Translate(Me)
        mobjSend = New SendDelegate(AddressOf Send)
        mobjSendCallback = New AsyncCallback(AddressOf SendCallback)
        mobjSendComplete = New SendCompleteDelegate(AddressOf SendComplete)

    End Sub

    Private Sub Send()
        Try
            Dim objApplicationServer As clsApplicationServer
            objApplicationServer = CType(Me.Server, clsApplicationServer)

            RaiseBeginSending(objApplicationServer.ServerName)
            RaiseShowProgress(objApplicationServer.Command)
            mobjSend.BeginInvoke(Me.GetImage, objApplicationServer, mobjSendCallback, Nothing)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub Send(ByVal objImage As Image, ByVal objServer As clsApplicationServer)
        Dim strApplication As String
        Dim strDocumentPath As String
        Dim objFileSystemInfo As IO.FileInfo
        Try
            ' Builds a unique name such as RallaLin_ followed by 32 hex digits and .png. The
            ' RallaLin prefix is what the cleanup pattern matches.
            strDocumentPath = System.IO.Path.GetFullPath(System.IO.Path.GetTempPath & "\RallaLin_" & Guid.NewGuid.ToString().Replace("-", "") & ".png")
            objImage.Save(strDocumentPath, Imaging.ImageFormat.Png)

            strApplication = objServer.Command

            strDocumentPath = """" & strDocumentPath & """"

            strApplication = strApplication.Replace("{FILE}", strDocumentPath)
            strApplication = strApplication.Replace("{file}", strDocumentPath)
            strApplication = strApplication.Replace("{File}", strDocumentPath)

            Try
                Shell(strApplication, AppWinStyle.NormalFocus)
            Catch ex As Exception
                mblnSendSuccess = False
                mblnShowMessage = True
                mstrSendMessage = clsNLS.NLS.GetTranslation(139) & vbNewLine & vbNewLine & clsNLS.NLS.GetTranslation(221) & vbNewLine & vbNewLine & objServer.Command
                Exit Sub
            End Try

            Dim strFiles() As String
            strFiles = System.IO.Directory.GetFiles(System.IO.Path.GetTempPath, "RallaLin*.png")
            For Each strDocuementpath As String In strFiles
                Try
                    objFileSystemInfo = New IO.FileInfo(strDocuementpath)
                    If DateTime.UtcNow.Subtract(objFileSystemInfo.CreationTimeUtc).TotalHours > 1 Then
                        IO.File.Delete(strDocuementpath)
                    End If
                Catch ex As Exception
                    'Ignore errors
                End Try
            Next

            mblnShowMessage = False
            mblnSendSuccess = True

        Catch ex As Exception
            mblnSendSuccess = False
            mblnShowMessage = True
            mstrSendMessage = clsNLS.NLS.GetTranslation(139) & vbNewLine & vbNewLine & ex.Message & vbNewLine & vbNewLine & ex.StackTrace
        Finally
            If objImage IsNot Nothing Then objImage.Dispose()
        End Try
    End Sub

    Private Sub SendCallback(ByVal result As System.IAsyncResult)
        mobjSend.EndInvoke(result)
        Me.Invoke(mobjSendComplete)
    End Sub

    Private Sub SendComplete()
        Try
            RaiseHideProgress()
            RaiseEndSending(mblnSendSuccess)
            If mblnShowMessage = True Then
                MessageBox.Show(mstrSendMessage, "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

End Class
