''' <summary>
''' An about dialog. On load it fills the homepage and mail boxes and a version label, then runs
''' clsNLS translation over the whole form. Clicks on the two text boxes call ShowHomepage and
''' SendMail and silently discard any error. The buttons open the license dialog modally, close the
''' form, or show release notes and then close. The three donate controls share one path through
''' OpenDonate, and other errors go to clsGEH.ErrorHandler.
''' </summary>
Public Class frmInfo

#Region "Form Events"

    Private Sub frmInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'set form text
            Me.txtHomepage.Text = "http://www.screenshot-tool.example"
            Me.txtEmail.Text = "mail@screenshot-tool.example"
            Me.lblVersion.Text = clsNLS.NLS.GetTranslation(38) & " " & clsHelper.GetAppVersion

            'translate
            clsNLS.NLS.Translate(Me)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region "TextBox Events"

    Private Sub txtHomepage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHomepage.Click
        Try
            ' Any exception from ShowHomepage is discarded here rather than passed to
            ' clsGEH.ErrorHandler.
            ShowHomepage()
        Catch
        End Try
    End Sub

    Private Sub txtEmail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEmail.Click
        Try
            SendMail()
        Catch
        End Try
    End Sub

#End Region

#Region "Button Events"

    Private Sub cmdLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLicense.Click
        Try
            ' Using disposes the license dialog once ShowDialog returns, and passing Me makes this
            ' form its owner.
            Using Dialog As New frmLicense
                Dialog.ShowDialog(Me)
            End Using
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub


    Private Sub cmdReleaseNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReleaseNotes.Click
        Try
            ShowOnlineReleaseNotes()
            ' Close is reached only if ShowOnlineReleaseNotes returns without throwing; on an
            ' exception the form stays open.
            Me.Close()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' The panel, label and picture handlers all call this method, so the three donate clicks
    ''' behave alike. Errors here go to the handler without the form argument that the button
    ''' handlers pass.
    ''' </summary>
    Private Sub OpenDonate()
        Try

            ShowDonateForm()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub pnlDonate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnlDonate.Click
        Try

            OpenDonate()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub lblDonate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDonate.Click
        Try

            OpenDonate()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub picDonate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picDonate.Click
        Try

            OpenDonate()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub
End Class
