' Sends an image for a clsSkypeServer entry by saving it as a temporary PNG and starting the
' configured executable with a /sendto: argument naming that file. A click runs Send on the UI
' thread, which raises the begin and progress events and starts the worker Send through
' BeginInvoke. The worker records its outcome in three shared fields, and SendCallback marshals
' SendComplete back to the UI thread to report it.
Imports System.IO

Public Class uctlSkypeServerControl

    Private mobjSend As SendDelegate
    Private mobjSendCallback As AsyncCallback
    Private mobjSendComplete As SendCompleteDelegate

    ''' <summary>
    ''' Written by the worker thread and read only by SendComplete, which runs after the worker has
    ''' finished.
    ''' </summary>
    Private mblnSendSuccess As Boolean
    Private mblnShowMessage As Boolean
    Private mstrSendMessage As String

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        clsNLS.NLS.Translate(Me)

        mobjSend = AddressOf Send
        mobjSendCallback = AddressOf SendCallback
        mobjSendComplete = AddressOf SendComplete

    End Sub

    Private Sub cmdSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSend.Click
        Try
            Send()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub Send()
        Try

            Dim objServer As clsSkypeServer = Server
            RaiseBeginSending(objServer.ServerName)
            RaiseShowProgress(clsServerFactoryLoader.GetFactory(objServer.ServerType).ServerTypeName)
            ' GetImage runs here on the UI thread; from then on the worker owns the image and
            ' disposes it in its Finally block.
            mobjSend.BeginInvoke(GetImage(), objServer, mobjSendCallback, Nothing)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Delegate Sub SendDelegate(ByVal objImage As Image, ByVal objServer As clsSkypeServer)
    Private Sub Send(ByVal objImage As Image, ByVal objServer As clsSkypeServer)
        Try
            ' Example name: RallaLin_ followed by the 32 hex digits of the Guid without
            ' hyphens, then .png.
            Dim strFilePath As String = IO.Path.GetFullPath(IO.Path.GetTempPath() & "\RallaLin_" & Guid.NewGuid.ToString.Replace("-", "") & ".png")
            objImage.Save(strFilePath, Imaging.ImageFormat.Png)
            ' When the executable is missing, the PNG stays in the temp folder and the cleanup
            ' below is skipped; Finally still disposes the image.
            If System.IO.File.Exists(objServer.Path) Then
                ' The Using block releases the Process object at once, without waiting for the
                ' started program to finish.
                Using objProcess As System.Diagnostics.Process = System.Diagnostics.Process.Start(objServer.Path, "/sendto: """ & strFilePath & """")
                End Using
            Else
                mblnSendSuccess = False
                mblnShowMessage = True
                mstrSendMessage = clsNLS.NLS.GetTranslation(139) & ControlChars.NewLine & _
                                  ControlChars.NewLine & _
                                  clsNLS.NLS.GetTranslation(204) & ControlChars.NewLine & ControlChars.NewLine & _
                                  objServer.Path
                Exit Sub
            End If
            ' Deletes earlier temp PNGs created more than one hour ago, so the file just saved
            ' stays for the launched program. Example: a file created 90 minutes ago gives
            ' TotalHours 1.5 and is deleted; a file that fails to delete is skipped silently.
            For Each strFile In Directory.GetFiles(Path.GetTempPath(), "RallaLin*.png")
                Try
                    Dim objFileInfo As FileInfo = New FileInfo(strFile)
                    If DateTime.UtcNow.Subtract(objFileInfo.CreationTimeUtc).TotalHours > 1 Then File.Delete(strFile)
                Catch
                End Try
            Next
            mblnShowMessage = False
            mblnSendSuccess = True
        Catch ex As Exception
            mblnSendSuccess = False
            mblnShowMessage = True
            mstrSendMessage = clsNLS.NLS.GetTranslation(139) & ControlChars.NewLine & _
                              ControlChars.NewLine & _
                              ex.Message & ControlChars.NewLine & ControlChars.NewLine & _
                              ex.StackTrace
        Finally
            If objImage IsNot Nothing Then objImage.Dispose()
        End Try
    End Sub

    Private Sub SendCallback(ByVal result As IAsyncResult)
        mobjSend.EndInvoke(result)
        ' Invoke runs SendComplete on the control's thread and blocks this callback thread until
        ' it returns.
        Me.Invoke(mobjSendComplete)
    End Sub

    Private Delegate Sub SendCompleteDelegate()
    Private Sub SendComplete()
        Try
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
