' Lets the user pick a project, a priority and a person for a new issue from lists fetched through
' the DoneDone service object passed in. The person list depends on the project and is reloaded
' whenever the project selection changes. On an OK close, each empty combo box shows a translated
' message, takes focus and cancels the close. Callers can therefore read the Selected properties
' once the dialog has returned OK.
Imports RallaLin.clsNLS.NLS
Imports RallaLin.clsGEH

Public Class frmDoneDoneSelectNewIssueData

    Private mobjDoneDoneServiceManager As RallaLin.DoneDoneService.DoneDone

    Public Sub New(ByVal objDoneDoneServiceManager As RallaLin.DoneDoneService.DoneDone)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The field is set before any binding because the project selection handler below reads it
        ' to load the people list.
        Me.mobjDoneDoneServiceManager = objDoneDoneServiceManager

        Me.cmbProjects.DataSource = Me.mobjDoneDoneServiceManager.GetProjects

        Me.cmbPriorities.DataSource = Me.mobjDoneDoneServiceManager.GetPriorityLevels

        clsNLS.NLS.Translate(Me)

    End Sub

    ''' <summary>
    ''' With no selection the cast yields Nothing and reading ID throws, so these properties are
    ''' only meant to be read after an OK close.
    ''' </summary>
    Public ReadOnly Property SelectedProjectID() As Integer
        Get
            Return CType(Me.cmbProjects.SelectedItem, RallaLin.DoneDoneService.ProjectInfo).ID
        End Get
    End Property

    Public ReadOnly Property SelectedPriorityID() As Integer
        Get
            Return CType(Me.cmbPriorities.SelectedItem, RallaLin.DoneDoneService.PriorityLevelInfo).ID
        End Get
    End Property

    Public ReadOnly Property SelectedPeopleID() As Integer
        Get
            Return CType(Me.cmbPeoples.SelectedItem, RallaLin.DoneDoneService.PersonInfo).ID
        End Get
    End Property

    Private Sub frmDoneDoneSelectNewIssueData_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try

            ' Only an OK close is validated; a cancel close passes through. All three checks run
            ' in turn, so several messages can appear and focus ends on the last empty box.
            If Me.DialogResult = Windows.Forms.DialogResult.OK Then
                If IsNothing(Me.cmbProjects.SelectedItem) Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(211), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.cmbProjects.Focus()
                    e.Cancel = True
                End If

                If IsNothing(Me.cmbPriorities.SelectedItem) Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(261), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.cmbPriorities.Focus()
                    e.Cancel = True
                End If

                If IsNothing(Me.cmbPeoples.SelectedItem) Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(262), "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.cmbPeoples.Focus()
                    e.Cancel = True
                End If

            End If

        Catch ex As Exception
            ErrorHandler(ex, Me)

        End Try

    End Sub

    ''' <summary>
    ''' The people list is rebuilt for each project chosen. It is cleared when no project is
    ''' selected so that people from an earlier project cannot stay selectable.
    ''' </summary>
    Private Sub cmbProjects_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbProjects.SelectedIndexChanged
        Try
            If Not IsNothing(Me.cmbProjects.SelectedItem) Then
                Me.cmbPeoples.DataSource = mobjDoneDoneServiceManager.GetPeopleInProject(Me.SelectedProjectID)
            Else
                Me.cmbPeoples.DataSource = Nothing
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

End Class
