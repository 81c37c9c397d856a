' Lets the user choose one project from the list returned by the supplied DoneDone service object,
' with the form's captions translated after loading. Closing with OK while no project is selected
' shows a translated message, focuses the combo box and cancels the close. SelectedProjectID can
' therefore be read once the dialog returns OK.
Imports RallaLin.clsNLS.NLS
Imports RallaLin.clsGEH

Public Class frmDoneDoneSelectProject

    Private mobjDoneDoneServiceManager As RallaLin.DoneDoneService.DoneDone

    Public Sub New(ByVal objDoneDoneServiceManager As RallaLin.DoneDoneService.DoneDone)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.mobjDoneDoneServiceManager = objDoneDoneServiceManager

        Me.cmbProjects.DataSource = Me.mobjDoneDoneServiceManager.GetProjects

        clsNLS.NLS.Translate(Me)

    End Sub

    ''' <summary>
    ''' Throws if nothing is selected, since the cast yields Nothing before ID is read.
    ''' </summary>
    Public ReadOnly Property SelectedProjectID() As Integer
        Get
            Return CType(Me.cmbProjects.SelectedItem, RallaLin.DoneDoneService.ProjectInfo).ID
        End Get
    End Property

    Private Sub frmDoneDoneSelectProject_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If Me.DialogResult = Windows.Forms.DialogResult.OK Then
                If IsNothing(Me.cmbProjects.SelectedItem) Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(211), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.cmbProjects.Focus()
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

End Class
