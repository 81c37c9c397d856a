''' <summary>
''' Asks for the project and category of a new Mantis issue. The projects are passed in; the
''' categories of the selected project are fetched from the server.
''' </summary>
Public Class frmMantisSelectProject

    Private mobjMantisConnect As Mantis.MantisConnect.MantisConnect
    Private mstrUserName As String
    Private mstrPassword As String

    Public Sub New(ByVal objProjects() As Mantis.MantisConnect.ProjectData, ByVal objMantisConnect As Mantis.MantisConnect.MantisConnect, ByVal strUserName As String, ByVal strPassword As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        mobjMantisConnect = objMantisConnect
        mstrUserName = strUserName
        mstrPassword = strPassword

        ' Assigning the data source selects the first project and raises SelectedIndexChanged,
        ' which loads that project's categories into cmbCategories. The connection and the
        ' credentials must therefore be stored first.
        Me.cmbProjects.DataSource = objProjects

        clsNLS.NLS.Translate(Me)

    End Sub

    ''' <summary>
    ''' Read these only after an OK result. With no selection the cast yields Nothing and reading
    ''' the project throws.
    ''' </summary>
    Public ReadOnly Property SelectedProjectID() As String
        Get
            Return CType(Me.cmbProjects.SelectedItem, Mantis.MantisConnect.ProjectData).id
        End Get
    End Property

    Public ReadOnly Property SelectedProjectName() As String
        Get
            Return CType(Me.cmbProjects.SelectedItem, Mantis.MantisConnect.ProjectData).name
        End Get
    End Property

    ''' <summary>
    ''' Empty when the project has no categories.
    ''' </summary>
    Public ReadOnly Property SelectedCategory() As String
        Get
            Return Me.cmbCategories.Text
        End Get
    End Property

    Private Sub frmMantisSelectProject_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' OK and Enter both set DialogResult to OK, so only they are checked; Cancel and
            ' Escape close without a selection.
            If Me.DialogResult = Windows.Forms.DialogResult.OK Then

                If IsNothing(Me.cmbProjects.SelectedItem) Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(211), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.cmbProjects.Focus()

                    ' Cancelling the close keeps the dialog open for a choice.
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The category list always follows the selected project. It is cleared when no project is
    ''' selected.
    ''' </summary>
    Private Sub cmbProjects_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbProjects.SelectedIndexChanged
        Try
            If Not IsNothing(Me.cmbProjects.SelectedItem) Then
                Me.cmbCategories.DataSource = mobjMantisConnect.mc_project_get_categories(mstrUserName, mstrPassword, Me.SelectedProjectID)
            Else
                Me.cmbCategories.DataSource = Nothing
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

End Class
