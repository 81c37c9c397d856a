''' <summary>
''' Shows license text in English or German, chosen in a language combo. Load fills the combo with
''' the EN and DE entries of NLS.Languages, matched case-insensitively, and selects the one matching
''' clsSettings.LanguageID, else English. Setting the selection fires SelectedIndexChanged, which
''' reads the matching embedded text resource into txtLicense.
''' </summary>
Public Class frmLicense

    Private Sub frmLicense_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            NLS.Translate(Me)

            Dim objENLanguage As clsLanguage

            For Each objLanguage As clsLanguage In NLS.Languages
                If objLanguage.ID.ToUpper = "EN" OrElse objLanguage.ID.ToUpper = "DE" Then
                    Me.cmbLanguage.Items.Add(objLanguage)

                    If objLanguage.ID.ToUpper = "EN" Then
                        objENLanguage = objLanguage
                    End If

                    ' ToUpper is called on clsSettings.LanguageID here, so it must not be Nothing.
                    If clsSettings.LanguageID.ToUpper = objLanguage.ID.ToUpper Then
                        Me.cmbLanguage.SelectedItem = objLanguage
                    End If
                End If
            Next

            ' Reached when the settings language is neither EN nor DE; if NLS.Languages has no EN
            ' entry, objENLanguage stays Nothing and the combo remains empty.
            If IsNothing(Me.cmbLanguage.SelectedItem) Then
                Me.cmbLanguage.SelectedItem = objENLanguage
            End If

        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Try

            Me.Close()

        Catch ex As Exception
            ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmbLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLanguage.SelectedIndexChanged
        Try

            If IsNothing(Me.cmbLanguage.SelectedItem) Then
                ' An empty selection clears the text rather than loading a resource.
                Me.txtLicense.Text = ""
            Else
                ' The resource name uses the lower-case ID, so "DE" gives
                ' "RallaLin.License_de.txt". A missing resource yields a null stream, and the
                ' StreamReader constructor then throws.
                Dim strName As String = "RallaLin.License_" & CType(Me.cmbLanguage.SelectedItem, clsLanguage).ID.ToLower & ".txt"
                Dim objStmReader As New IO.StreamReader(System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream(strName))
                Dim strText As String = objStmReader.ReadToEnd
                Me.txtLicense.Text = strText
                objStmReader.Close()
                objStmReader.Dispose()
            End If

        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

End Class
