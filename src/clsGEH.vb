' Handles an unexpected exception by appending its type, message and stack trace to a daily log
' file, then showing it in the frmGEH dialog, modal over the given owner. WriteLog reports its own
' failures in a message box and returns, so the dialog is still shown. If creating or showing the
' dialog fails, one message box shows both the original and the secondary error. The one-argument
' overload passes no owner.
Imports System.ComponentModel
Imports System.IO

Public Class clsGEH

    Public Shared Sub ErrorHandler(ByVal ex As Exception, ByVal owner As IWin32Window)

        Try

            WriteLog(ex.GetType().ToString() & vbCrLf & ex.Message & vbCrLf & vbCrLf & ex.StackTrace)

            Using frm As New frmGEH(ex)
                frm.ShowDialog(owner)
            End Using

        Catch e As Exception

            ' Fallback when the dialog itself fails, so the original error is still reported.
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & ex.StackTrace & vbCrLf & vbCrLf & "---------------------------" & vbCrLf & _
            "(Error in GEH)" & vbCrLf & vbCrLf & e.Message & vbCrLf & vbCrLf & e.StackTrace, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    <EditorBrowsable(EditorBrowsableState.Never)> _
    Public Shared Sub ErrorHandler(ByVal ex As Exception)

        ErrorHandler(ex, Nothing)

    End Sub

    Private Shared Sub WriteLog(ByVal strMessage As String)

        'Writes a log file (if possible)
        Try

            'Create the content
            Dim strContent As String = vbCrLf & Now.ToShortDateString & " " & Now.ToLongTimeString & vbCrLf & strMessage & vbCrLf & "-----------------------"

            'Build the path
            Dim strPath As String = clsSettings.AppDataPath & "\Log"

            If Not Directory.Exists(strPath) Then
                Directory.CreateDirectory(strPath)
            End If

            ' The True argument appends, so several errors on one day share a single file named by
            ' the eight-digit day.
            Using sw As New StreamWriter(strPath & "\" & Format(Now, "yyyyMMdd") & ".log", True)
                'Write the log
                sw.Write(strContent)
                sw.Close()
            End Using

        Catch e As Exception

            ' Logging failures end here, so ErrorHandler goes on to show the dialog.
            MessageBox.Show("Error ocured during writing Log-File." & vbCrLf & vbCrLf & e.Message & vbCrLf & vbCrLf & e.StackTrace, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

End Class
