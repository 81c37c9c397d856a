' Handles change events of the settings form's screenshot, magnifier and shortcut controls by
' setting the shared mblnChanged flag, and holds two helpers. One finds a key combination assigned
' twice and the other enables the update proxy fields. The back-colour handler also sets
' mblnRestartApplication, but only while mblnInitialize is False. IsDoubleShortcutExist compares
' the four fixed shortcut controls and the shortcut of every entry in mobjCustomCommandList by
' their ToString text.
Imports CounterSoft.Gemini.Commons

Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports System.Resources
Imports System.Web.Services.Protocols

Partial Public Class frmSettings
    Inherits frmFormBase

#Region "Control Events"

    Private Sub cmdNoScreenshotBackColor_ColorSelected(ByVal sender As Object, ByVal e As clsColorEventArgs) Handles cmdNoScreenshotBackColor.ColorSelected
        Try
            mblnChanged = True
            ' While mblnInitialize is True, a colour change still marks the form as changed but
            ' does not ask for a restart.
            If Not mblnInitialize Then mblnRestartApplication = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#Region "Shortcut"

    Private Sub uctlDelayedScreenshotShortcut_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles uctlDelayedScreenshotShortcut.Changed
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

#End Region

    Private Sub numDelayedScreenshotDelayTime_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numDelayedScreenshotDelayTime.ValueChanged
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub uctlMagnifierShortcut_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles uctlMagnifierShortcut.Changed
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub numMagnifierSize_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numMagnifierSize.ValueChanged
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub numMagnifierZoomFactor_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numMagnifierZoomFactor.ValueChanged
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdMagnifierStyle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMagnifierStyle.SelectedIndexChanged
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub chkShowCursor_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkShowMouseCursor.CheckedChanged
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' Returns True at the first shortcut whose text was already seen, passing that later duplicate
    ''' back through objShortcut; otherwise it sets objShortcut to Nothing and returns False. Empty
    ''' shortcuts are skipped, so several unassigned slots never count as duplicates. If an
    ''' exception is raised, the error is reported and the function ends with the default False
    ''' without touching objShortcut.
    ''' </summary>
    Private Function IsDoubleShortcutExist(ByRef objShortcut As clsShortcut) As Boolean
        Try
            Dim lstShortcuts As New ArrayList
            lstShortcuts.Add(uctlScreenshotShortcut.Shortcut)
            lstShortcuts.Add(uctlAreaScreenshotShortcut.Shortcut)
            lstShortcuts.Add(uctlDelayedScreenshotShortcut.Shortcut)
            lstShortcuts.Add(uctlMagnifierShortcut.Shortcut)

            For Each objCustomCommand As clsCustomCommand In mobjCustomCommandList
                lstShortcuts.Add(objCustomCommand.Shortcut)
            Next

            Dim objHash As New Hashtable
            For Each objCurrentShortcut As clsShortcut In lstShortcuts
                If Not objCurrentShortcut.IsEmpty Then
                    ' Matching is by text, so two separate objects with the same combination count
                    ' as a duplicate. For example, if the screenshot and magnifier shortcuts give
                    ' the same text, the magnifier one is caught here, because it comes later in
                    ' the list.
                    If objHash.Contains((objCurrentShortcut).ToString) Then
                        objShortcut = objCurrentShortcut
                        Return True
                    Else
                        objHash.Add(objCurrentShortcut.ToString, objShortcut)
                    End If
                End If
            Next

            objShortcut = Nothing
            Return False

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
            Exit Try
        End Try
    End Function


    ''' <summary>
    ''' The address, port and authentication fields depend only on the proxy checkbox. The user name
    ''' and password also need authentication ticked. Calling this again after either checkbox
    ''' changes brings all five controls back in line.
    ''' </summary>
    Private Sub InitUpdateProxyEnabled()
        Try

            txtUpdateProxyAddress.Enabled = chkUpdateUseProxy.Checked
            numUpdateProxyPort.Enabled = chkUpdateUseProxy.Checked
            chkUpdateProxyAuthentication.Enabled = chkUpdateUseProxy.Checked
            txtUpdateProxyUserName.Enabled = chkUpdateUseProxy.Checked AndAlso chkUpdateProxyAuthentication.Checked
            txtUpdateProxyPassword.Enabled = chkUpdateUseProxy.Checked AndAlso chkUpdateProxyAuthentication.Checked

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
            Exit Try
        End Try
    End Sub

#End Region


End Class
