''' <summary>
''' Dialog for editing the executable path of a clsSkypeServer entry. Load copies an existing
''' server's path into txtPath, while a Nothing server leaves it empty, and the browse button fills
''' it from a file picker. FormClosing checks the path only when the result is OK, so a caller
''' reading Path after an accepted dialog gets trimmed text naming a file that existed at closing.
''' </summary>
Public Class frmSkypeServerEdit

    Private mobjServer As clsSkypeServer

    ''' <summary>
    ''' The server is stored before InitializeComponent; the Load handler reads it later.
    ''' </summary>
    Sub New(ByVal objServer As clsSkypeServer)

        mobjServer = objServer
        InitializeComponent()

    End Sub

    Public ReadOnly Property Path() As String
        Get
            Return txtPath.Text
        End Get
    End Property

    Private Sub frmSkypeServerEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            If IsNothing(mobjServer) = False Then
                txtPath.Text = mobjServer.Path
            End If

            clsNLS.NLS.Translate(Me)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmSkypeServerEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try

            If Me.DialogResult = Windows.Forms.DialogResult.OK Then
                txtPath.Text = txtPath.Text.Trim
                If System.IO.File.Exists(txtPath.Text) = False Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(204), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    txtPath.Focus()
                    ' Cancelling the close keeps the dialog open so the path can be corrected.
                    e.Cancel = True
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdBrowsePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowsePath.Click
        Try

            OpenFileDialog1.FileName = txtPath.Text

            If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                txtPath.Text = OpenFileDialog1.FileName
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

End Class
