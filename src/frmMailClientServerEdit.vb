''' <summary>
''' Dialog that lets the user choose the image file type, PNG or JPEG, for a mail-client server. On
''' load it fills the list and preselects the type of the server it was given, if any. On closing
''' with OK it refuses to close until a type is chosen, so the caller can read FileType only after a
''' valid selection.
''' </summary>
Public Class frmMailClientServerEdit

#Region "Members"
    Private mobjServer As clsMailClientServer
#End Region

#Region "Constructor"
    Public Sub New(ByVal objServer As clsMailClientServer)

        mobjServer = objServer

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
#End Region

#Region "Properties"
    Public ReadOnly Property FileType() As enumMailClientFileType
        Get
            ' When nothing is selected, CType of Nothing to an enum returns its zero value. The
            ' closing check stops that from happening after OK.
            FileType = CType(cmbFileType.SelectedItem, enumMailClientFileType)
        End Get
    End Property
#End Region

#Region "Event Handlers"
    Private Sub frmMailClientServerEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmbFileType.Items.Add(enumMailClientFileType.PNG)
            cmbFileType.Items.Add(enumMailClientFileType.JPEG)

            ' A new server is opened with Nothing, which leaves the list without a selection.
            If Not IsNothing(mobjServer) Then
                cmbFileType.SelectedItem = mobjServer.FileType
            End If

            NLS.Translate(Me)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmMailClientServerEdit_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            If DialogResult = Windows.Forms.DialogResult.OK Then
                If IsNothing(cmbFileType.SelectedItem) Then
                    MessageBox.Show(Me, NLS.GetTranslation(229), "RallaLin", _
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                    cmbFileType.Focus()
                    ' Setting Cancel keeps the dialog open, so the OK result does not reach the
                    ' caller.
                    e.Cancel = True
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub
#End Region

End Class
