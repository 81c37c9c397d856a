''' <summary>
''' Dialog that lists the projects returned by the SpiraTest service in a combo box and reports the
''' chosen project's ID. The list is loaded in the constructor, and closing with OK is refused until
''' a project is selected, so SelectedProjectID can be read after an OK result.
''' </summary>
Public Class frmSpiraTestSelectProject

    'Holds an reference to the SpiraTest service
    Private mobjSpiraTestService As RallaLin.SpiraTestService.Import

    Public Sub New(ByVal objSpiraTestService As RallaLin.SpiraTestService.Import)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        mobjSpiraTestService = objSpiraTestService

        'Populate the project list
        Dim objResult As New List(Of RallaLin.SpiraTestService.ProjectData.ProjectRow)
        ' Rows are copied into a plain list that becomes the combo box's data source, one item per
        ' project.
        For Each row As RallaLin.SpiraTestService.ProjectData.ProjectRow In objSpiraTestService.RetrieveProjectList.Project.Rows
            objResult.Add(row)
        Next
        cmbProjects.DataSource = objResult

        'Translate the form language
        clsNLS.NLS.Translate(Me)

    End Sub

    Public ReadOnly Property SelectedProjectID() As Integer
        Get
            ' With no selection this fails, so read it only after an OK close.
            Return CType(cmbProjects.SelectedItem, RallaLin.SpiraTestService.ProjectData.ProjectRow).ProjectId
        End Get
    End Property

    Private Sub frmSpiraTestSelectProject_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            If Me.DialogResult = Windows.Forms.DialogResult.OK Then
                If IsNothing(cmbProjects.SelectedItem) Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(211), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    cmbProjects.Focus()
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub
End Class
