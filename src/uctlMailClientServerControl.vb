''' <summary>
''' Sends the current image as a mail attachment through the MAPI ActiveX controls without blocking
''' the UI. A click calls Send, which raises the begin event and runs the second Send asynchronously
''' through a delegate. That overload saves the image to a temporary file, drives the MAPI session
''' and message controls on the UI thread, and removes old temporary files. It records its result in
''' three shared fields. SendCallback then ends the call and marshals SendComplete to the UI thread,
''' which reports failures and raises the end event.
''' </summary>
Public Class uctlMailClientServerControl

#Region "Classes"

    Private mobjSend As SendDelegate
    Private Delegate Sub SendDelegate(ByVal objImage As Image, ByVal objServer As clsMailClientServer)
    Private mobjSendCallback As AsyncCallback
    Private mobjSendComplete As SendCompleteDelegate
    Private Delegate Sub SendCompleteDelegate()
    ''' <summary>
    ''' The worker's Send writes these three result fields, and SendComplete reads them only after
    ''' EndInvoke, on the UI thread.
    ''' </summary>
    Private mblnSendSuccess As Boolean
    Private mblnShowMessage As Boolean
    Private mstrSendMessage As String

#End Region

#Region "Constructor"
    Public Sub New()

        MyBase.New()
        ' The check comes before InitializeComponent because the designer code creates the MAPI
        ' ActiveX controls, which need the OCX registered.
        CheckMAPIRegistered()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        NLS.Translate(CType(Me, Control))

        mobjSend = AddressOf Send
        mobjSendCallback = New AsyncCallback(AddressOf SendCallback)
        mobjSendComplete = AddressOf SendComplete
    End Sub
#End Region

#Region "Event Handlers"
    Private Sub cmdSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSend.Click
        Try
            Send()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region "Subs and functions"

    'Check if reg is ok
    Private Sub CheckMAPIRegistered()
        Try
            Using mapi As New AxMSMAPI.AxMAPISession
                ' Reading Handle forces the ActiveX control to be created, so any failure here is
                ' taken to mean the control is not registered.
                Dim handle As IntPtr = mapi.Handle
            End Using

        Catch ex As Exception
            Try
                Dim folder As String = System.IO.Path.GetDirectoryName(Environment.GetCommandLineArgs(0))
                ' The OCX is expected next to the program file, which is the first command-line
                ' argument. regsvr32 runs silently, and errors from it are ignored.
                Shell("regsvr32.exe """ & folder & "\MSMAPI32.OCX"" /s", AppWinStyle.Hide)
            Catch
            End Try

        End Try
    End Sub

    'Send
    Private Sub Send()
        Try

            Dim objServer As clsMailClientServer = CType(Server, clsMailClientServer)

            RaiseBeginSending(objServer.ServerName)
            ' GetImage is evaluated here on the UI thread; the mailing runs on a thread-pool
            ' thread, which hands the MAPI calls back to this thread, and SendCallback brings the
            ' result back.
            mobjSend.BeginInvoke(GetImage, objServer, mobjSendCallback, Nothing)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub Send(ByVal objImage As Image, ByVal objServer As clsMailClientServer)
        Try

            ' Temp path plus "RallaLin_" and a GUID without hyphens; the extension follows the
            ' file type. Any other file type leaves no file written.
            Dim file As String = System.IO.Path.GetFullPath(System.IO.Path.GetTempPath & "\RallaLin_" & System.Guid.NewGuid.ToString.Replace("-", ""))

            'Save to file
            Select Case objServer.FileType
                Case enumMailClientFileType.PNG
                    file = file & ".png"
                    objImage.Save(file, Imaging.ImageFormat.Png)
                Case enumMailClientFileType.JPEG
                    file = file & ".jpeg"
                    objImage.Save(file, Imaging.ImageFormat.Jpeg)
            End Select

            ' The MAPI controls belong to the UI thread that made them, so they are driven there.
            Me.Invoke(New MethodInvoker(Sub()
                AxMAPISession1.LogonUI = True
                AxMAPISession1.DownLoadMail = False
                AxMAPISession1.SignOn()
                AxMAPIMessages1.SessionID = AxMAPISession1.SessionID
                AxMAPIMessages1.Compose()
                AxMAPIMessages1.MsgNoteText = " "
                AxMAPIMessages1.MsgSubject = ""

                AxMAPIMessages1.AttachmentPathName = file

                Try
                    ' An exception from Send is swallowed so that SignOff still runs.
                    AxMAPIMessages1.Send(True)
                Catch ex As Exception

                End Try

                AxMAPISession1.SignOff()
            End Sub))

            Dim files() As String
            ' All temporary files starting with "RallaLin", from this send or earlier ones, are
            ' checked, and a file is deleted only when it was created more than an hour ago (UTC).
            ' A file created at 10:00 is kept at 10:59 and deleted at 11:05, so the file just
            ' attached survives. Files that are locked or cannot be read are skipped.
            files = System.IO.Directory.GetFiles(System.IO.Path.GetTempPath, "RallaLin*.*")

            For Each file In files

                Try

                    Dim fi As New System.IO.FileInfo(file)

                    Dim curTime As DateTime = DateTime.UtcNow
                    Dim fileTime As DateTime = fi.CreationTimeUtc


                    If curTime.CompareTo(fileTime.AddHours(1)) > 0 Then
                        System.IO.File.Delete(file)
                    End If
                Catch ex As Exception

                End Try

            Next

            mblnShowMessage = False
            mblnSendSuccess = True

        Catch ex As Exception
            ' On failure, the translated text, the error message and the stack trace are kept for
            ' SendComplete to show.
            mblnSendSuccess = False
            mblnShowMessage = True
            mstrSendMessage = NLS.GetTranslation(139) & vbNewLine & vbNewLine & ex.Message & vbNewLine & vbNewLine & ex.StackTrace
        Finally
            ' This overload owns the image from GetImage and disposes it whether the send succeeds
            ' or fails.
            If objImage IsNot Nothing Then objImage.Dispose()
        End Try
    End Sub

    Private Sub SendCallback(ByVal result As IAsyncResult)
        ' EndInvoke completes the asynchronous delegate call and rethrows anything that escaped
        ' Send.
        mobjSend.EndInvoke(result)
        ' The callback runs on a thread-pool thread, so SendComplete is invoked on the UI thread
        ' before it touches UI or raises events.
        Me.Invoke(mobjSendComplete)

    End Sub

    Private Sub SendComplete()
        Try
            ' The message box appears only on failure, since the success path clears this flag.
            If mblnShowMessage = True Then
                MessageBox.Show(mstrSendMessage, "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            RaiseEndSending(mblnSendSuccess)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub
#End Region


End Class
