' Handles the settings form's server-list ordering, the custom-command list, and change tracking
' for the other settings controls. Nearly every handler sets the shared mblnChanged flag. The
' custom commands live in mobjCustomCommandList and are ordered by a 1-based Index. After each
' change, InitCustomCommands rebuilds the grid from a SortedList keyed on that Index, and
' SelectCustomCommand then reselects the affected row. Commands are never edited in place: each
' edit, move or delete removes the old instance and adds a new one with the new Index, whereas
' servers are renumbered by setting Index directly. Button clicks, context-menu items, keys and
' mouse gestures all route to the same New/Edit/Delete helpers, and errors go to
' clsGEH.ErrorHandler.
Partial Public Class frmSettings
    Inherits frmFormBase



#Region "Server"

    ''' <summary>
    ''' Reacts to a change of selection only by refreshing button state through InitServerButtons;
    ''' the server list itself is untouched.
    ''' </summary>
    Private Sub gridServer_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridServer.SelectionChanged
        Try
            InitServerButtons()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the selected server with the server one position above it. Example: with indexes 1, 2
    ''' and 3 and server 3 selected, the server at 2 becomes 3, the selected one becomes 2, and it
    ''' stays selected after the refresh.
    ''' </summary>
    Private Sub cmdServerUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdServerUp.Click
        Try
            If gridServer.SelectedRows.Count > 0 Then
                Dim objServer As clsServer = CType(gridServer.SelectedRows(0).DataBoundItem, clsServerView).Server

                ' Index 1 is the top row, so the first server cannot move further up.
                If objServer.Index > 1 Then
                    Dim intNewIndex As Integer = objServer.Index - 1
                    ' Stops at the first server holding the target index; if none holds it, only
                    ' the selected server is renumbered.
                    For Each objServerTmp As clsServer In mobjServerList
                        If objServerTmp.Index = intNewIndex Then
                            ' The neighbour takes the old index before objServer.Index is
                            ' overwritten below, because this line still reads objServer.Index.
                            objServerTmp.Index = objServer.Index
                            Exit For
                        End If
                    Next
                    objServer.Index = intNewIndex
                    mblnChanged = True
                    ' The grid is rebuilt before SelectServer runs, so the row is looked up in the
                    ' new order.
                    InitServer()
                    SelectServer(intNewIndex)
                End If
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of cmdServerUp_Click: swaps the selected server with the one at Index + 1.
    ''' </summary>
    Private Sub cmdServerDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdServerDown.Click
        Try
            If gridServer.SelectedRows.Count > 0 Then
                Dim objServer As clsServer = CType(gridServer.SelectedRows(0).DataBoundItem, clsServerView).Server

                ' The upper bound is the grid's row count. Example: with 3 rows, a server at Index
                ' 3 is already last and is left where it is.
                If objServer.Index < gridServer.Rows.Count Then
                    Dim intNewIndex As Integer = objServer.Index + 1

                    For Each objServerTmp As clsServer In mobjServerList
                        If objServerTmp.Index = intNewIndex Then
                            objServerTmp.Index = objServer.Index
                            Exit For
                        End If
                    Next

                    objServer.Index = intNewIndex
                    mblnChanged = True
                    InitServer()
                    SelectServer(intNewIndex)
                End If
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdServerCNewNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdServerCNewNew.Click
        Try
            NewServer()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdServerCEditNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdServerCEditNew.Click
        Try
            NewServer()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdServerCEditOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdServerCEditOpen.Click
        Try
            EditServer()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdServerCEditDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdServerCEditDelete.Click
        Try
            DeleteServer()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region "Customize Commands"

    ''' <summary>
    ''' Rebuilds the grid from mobjCustomCommandList; every method that changes the list calls this
    ''' afterwards.
    ''' </summary>
    Private Sub InitCustomCommands()
        Try

            ' The SortedList orders rows by Index whatever order the list holds them in. Add
            ' throws if two commands share an Index; the exception goes to ErrorHandler, and the
            ' grid keeps its previous binding.
            Dim objCustomCommands As New SortedList

            For Each objCustomCommand As clsCustomCommand In mobjCustomCommandList
                objCustomCommands.Add(objCustomCommand.Index, objCustomCommand)
            Next

            ' Columns come from the grid's own definitions rather than from the clsCustomCommand
            ' properties.
            gridCustomCommands.AutoGenerateColumns = False
            ' Clearing the binding first makes the grid bind the new Values snapshot. The snapshot
            ' does not follow later changes to mobjCustomCommandList, so each change must call
            ' InitCustomCommands again.
            gridCustomCommands.DataSource = Nothing
            gridCustomCommands.DataSource = objCustomCommands.Values
            ' Rebinding can change the selection, so button state is recomputed here as well.
            InitCustomCommandButtons()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' All four buttons share one condition: a row is selected. Up and Down stay enabled at the
    ''' ends of the list, and their click handlers guard those cases instead.
    ''' </summary>
    Private Sub InitCustomCommandButtons()
        Try

            ' gridCustomCommands
            cmdCustomCommandEdit.Enabled = gridCustomCommands.SelectedRows.Count > 0
            cmdCustomCommandDelete.Enabled = gridCustomCommands.SelectedRows.Count > 0
            cmdCustomCommandUp.Enabled = gridCustomCommands.SelectedRows.Count > 0
            cmdCustomCommandDown.Enabled = gridCustomCommands.SelectedRows.Count > 0
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Appends a command with Index Count + 1, which is the next position when the indexes run
    ''' 1..Count. Example: with 3 commands the new one gets Index 4 and becomes the last row.
    ''' </summary>
    Private Sub NewCustomCommand()
        Try
            ' Passes Nothing where EditCustomCommand passes the selected command. Using disposes
            ' the dialog only after its CommandName, URL and Shortcut have been read.
            Using frmCustomCommandEdit As New frmCustomCommandEdit(Nothing)
                If frmCustomCommandEdit.ShowDialog(Me) = DialogResult.OK Then
                    Dim objCustomCommand As New clsCustomCommand(mobjCustomCommandList.Count + 1, frmCustomCommandEdit.CommandName, frmCustomCommandEdit.URL, frmCustomCommandEdit.Shortcut)
                    mobjCustomCommandList.Add(objCustomCommand)
                    mblnChanged = True
                    InitCustomCommands()
                    SelectCustomCommand(objCustomCommand.Index)
                End If
            End Using
        Catch ex As Exception
            ' Unlike the other helpers, this one passes the exception on to its caller; every
            ' shown caller wraps the call in its own Try and hands the exception to ErrorHandler.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the selected command with a new instance built from the dialog's values and the
    ''' same Index, so the command keeps its position in the grid.
    ''' </summary>
    Private Sub EditCustomCommand()
        Try
            If gridCustomCommands.SelectedRows.Count > 0 Then
                Dim objCustomCommand As clsCustomCommand = CType(gridCustomCommands.SelectedRows(0).DataBoundItem, clsCustomCommand)
                Using frmCustomCommandEdit As New frmCustomCommandEdit(objCustomCommand)
                    If frmCustomCommandEdit.ShowDialog(Me) = DialogResult.OK Then
                        ' The old instance is removed before the new one is added, so the
                        ' SortedList in InitCustomCommands never sees two commands with the same
                        ' Index.
                        mobjCustomCommandList.Remove(objCustomCommand)
                        Dim objCustomCommandNew As New clsCustomCommand(objCustomCommand.Index, frmCustomCommandEdit.CommandName, frmCustomCommandEdit.URL, frmCustomCommandEdit.Shortcut)
                        mobjCustomCommandList.Add(objCustomCommandNew)
                        mblnChanged = True
                        InitCustomCommands()
                        ' objCustomCommand.Index is read from the old object, and it equals the
                        ' new object's Index.
                        SelectCustomCommand(objCustomCommand.Index)
                    End If
                End Using
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' After a confirmed delete, every later command moves up one place so the indexes stay
    ''' contiguous. Example: with indexes 1–4, deleting 2 turns 3 into 2 and 4 into 3, leaving 1–3.
    ''' </summary>
    Private Sub DeleteCustomCommand()
        Try
            ' AndAlso shows the confirmation only when a row is selected; the prompt text comes
            ' from clsNLS.
            If gridCustomCommands.SelectedRows.Count > 0 AndAlso MessageBox.Show(Me, (clsNLS.NLS.GetTranslation(83)), Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Dim objCustomCommand As clsCustomCommand = CType(gridCustomCommands.SelectedRows(0).DataBoundItem, clsCustomCommand)
                mobjCustomCommandList.Remove(objCustomCommand)
                ' The loop runs over a ToArray snapshot because its body removes and adds items in
                ' mobjCustomCommandList; enumerating the live list while changing it would
                ' invalidate the enumerator.
                For Each objCustomCommandTmp As clsCustomCommand In mobjCustomCommandList.ToArray()
                    If objCustomCommandTmp.Index > objCustomCommand.Index Then
                        mobjCustomCommandList.Remove(objCustomCommandTmp)
                        ' A new instance with Index − 1 replaces each shifted command, consistent
                        ' with the rest of the file never changing a command's Index in place.
                        mobjCustomCommandList.Add(New clsCustomCommand(objCustomCommandTmp.Index - 1, objCustomCommandTmp.CommandName, objCustomCommandTmp.URL, objCustomCommandTmp.Shortcut))
                    End If
                Next
                mblnChanged = True
                ' Nothing is reselected after a delete.
                InitCustomCommands()
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Selects the first row whose bound command has the given Index. If no row matches, the
    ''' selection is left as it is.
    ''' </summary>
    Private Sub SelectCustomCommand(ByVal intIndex As Integer)
        Try
            For Each objRow As DataGridViewRow In gridCustomCommands.Rows
                ' The cast expects every row to be bound to a clsCustomCommand, which
                ' InitCustomCommands ensures.
                If CType(objRow.DataBoundItem, clsCustomCommand).Index = intIndex Then
                    objRow.Selected = True
                    Exit For
                End If
            Next
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdCustomCommandNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCustomCommandNew.Click
        Try
            NewCustomCommand()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdCustomCommandEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCustomCommandEdit.Click
        Try
            EditCustomCommand()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdCustomCommandDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCustomCommandDelete.Click
        Try
            DeleteCustomCommand()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Ctrl+N and Ctrl+O compare ModifierKeys for equality, so they fire only when Control is the
    ''' sole modifier held; Ctrl+Shift+N, for example, does nothing.
    ''' </summary>
    Private Sub gridCustomCommands_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gridCustomCommands.KeyDown
        Try
            Select Case e.KeyCode
                Case Keys.N
                    If Control.ModifierKeys = Keys.Control Then NewCustomCommand()
                Case Keys.O
                    If Control.ModifierKeys = Keys.Control Then EditCustomCommand()
                ' Enter and Delete act without checking modifiers and set Handled so the grid does
                ' not also run its own handling of those keys.
                Case Keys.Enter
                    EditCustomCommand()
                    e.Handled = True
                Case Keys.Delete
                    DeleteCustomCommand()
                    e.Handled = True
            End Select
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' A double-click anywhere in the grid, even outside a row, edits whatever row is currently
    ''' selected.
    ''' </summary>
    Private Sub gridCustomCommands_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridCustomCommands.MouseDoubleClick
        Try
            EditCustomCommand()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' A right-click on a cell first selects that cell's row so the edit menu acts on it. A
    ''' right-click on a header or on empty space (index −1) opens the new-command menu instead.
    ''' </summary>
    Private Sub gridCustomCommands_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridCustomCommands.MouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                Dim objHitTest As DataGridView.HitTestInfo = gridCustomCommands.HitTest(e.X, e.Y)
                ' Both indexes are checked because header cells report −1 for one of them.
                If objHitTest.RowIndex >= 0 AndAlso
                    objHitTest.ColumnIndex >= 0 Then
                    gridCustomCommands.Rows(objHitTest.RowIndex).Selected = True
                    cmnuCommandEdit.Show(gridCustomCommands, e.X, e.Y)
                Else
                    cmnuCommandNew.Show(gridCustomCommands, e.X, e.Y)
                End If
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub gridCustomCommands_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gridCustomCommands.SelectionChanged
        Try
            InitCustomCommandButtons()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the selected command with the one directly above it, using new instances for both.
    ''' Example: with A at 1 and B at 2, selecting B removes B, finds A at 1, re-adds A with Index
    ''' 2, then adds B with Index 1.
    ''' </summary>
    Private Sub cmdCustomCommandUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCustomCommandUp.Click
        Try
            If gridCustomCommands.SelectedRows.Count > 0 Then
                Dim objCustomCommand As clsCustomCommand = CType(gridCustomCommands.SelectedRows(0).DataBoundItem, clsCustomCommand)
                If objCustomCommand.Index > 1 Then
                    Dim intNewIndex As Integer = objCustomCommand.Index - 1
                    ' The selected command is removed before the search, so the loop can only find
                    ' the neighbour.
                    mobjCustomCommandList.Remove(objCustomCommand)
                    ' Stays Nothing when no command holds the target index; in that case only the
                    ' selected command is re-added, with the new Index.
                    Dim objCustomCommand2 As clsCustomCommand = Nothing
                    For Each objCustomCommandTmp As clsCustomCommand In mobjCustomCommandList
                        If objCustomCommandTmp.Index = intNewIndex Then
                            objCustomCommand2 = objCustomCommandTmp
                            Exit For
                        End If
                    Next
                    If Not IsNothing(objCustomCommand2) Then
                        mobjCustomCommandList.Remove(objCustomCommand2)
                        ' objCustomCommand itself is never changed, so its Index still holds the
                        ' old position the neighbour takes over.
                        mobjCustomCommandList.Add(New clsCustomCommand(objCustomCommand.Index, objCustomCommand2.CommandName, objCustomCommand2.URL, objCustomCommand2.Shortcut))
                    End If
                    mobjCustomCommandList.Add(New clsCustomCommand(intNewIndex, objCustomCommand.CommandName, objCustomCommand.URL, objCustomCommand.Shortcut))
                    mblnChanged = True
                    InitCustomCommands()
                    SelectCustomCommand(intNewIndex)
                End If
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of cmdCustomCommandUp_Click, swapping with the command at Index + 1.
    ''' </summary>
    Private Sub cmdCustomCommandDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCustomCommandDown.Click
        Try
            If gridCustomCommands.SelectedRows.Count > 0 Then
                Dim objCustomCommand As clsCustomCommand = CType(gridCustomCommands.SelectedRows(0).DataBoundItem, clsCustomCommand)
                ' Bounded by the grid's row count. Example: with 3 rows, the command at Index 3
                ' does not move.
                If objCustomCommand.Index < gridCustomCommands.Rows.Count Then
                    Dim intNewIndex As Integer = objCustomCommand.Index + 1
                    mobjCustomCommandList.Remove(objCustomCommand)
                    Dim objCustomCommand2 As clsCustomCommand = Nothing
                    For Each objCustomCommandTmp As clsCustomCommand In mobjCustomCommandList
                        If objCustomCommandTmp.Index = intNewIndex Then
                            objCustomCommand2 = objCustomCommandTmp
                            Exit For
                        End If
                    Next
                    If Not IsNothing(objCustomCommand2) Then
                        mobjCustomCommandList.Remove(objCustomCommand2)
                        mobjCustomCommandList.Add(New clsCustomCommand(objCustomCommand.Index, objCustomCommand2.CommandName, objCustomCommand2.URL, objCustomCommand2.Shortcut))
                    End If
                    mobjCustomCommandList.Add(New clsCustomCommand(intNewIndex, objCustomCommand.CommandName, objCustomCommand.URL, objCustomCommand.Shortcut))
                    mblnChanged = True
                    InitCustomCommands()
                    SelectCustomCommand(intNewIndex)
                End If
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The context-menu items call the same helpers as the buttons, so menu and button behaviour
    ''' stay the same.
    ''' </summary>
    Private Sub cmdCommandCNewNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCommandCNewNew.Click
        Try
            NewCustomCommand()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdCommandCEditNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCommandCEditNew.Click
        Try
            NewCustomCommand()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdCommandCEditOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCommandCEditOpen.Click
        Try
            EditCustomCommand()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdCommandCEditDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCommandCEditDelete.Click
        Try
            DeleteCustomCommand()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region "Interface"

    ''' <summary>
    ''' mblnChanged is set even while the form is loading, but the restart request is only raised
    ''' once mblnInitialize is False, so loading the saved language into the combo does not ask for
    ''' a restart.
    ''' </summary>
    Private Sub cmbLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLanguage.SelectedIndexChanged
        Try
            mblnChanged = True
            If Not mblnInitialize Then
                mblnRestartApplication = True
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region "Screenshot"

    ''' <summary>
    ''' This handler and the simple ones after it only mark the settings as changed.
    ''' </summary>
    Private Sub uctlScreenshotShortcut_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uctlScreenshotShortcut.Changed
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub chkPlayScreenshotSound_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPlayScreenshotSound.CheckedChanged
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub uctlAreaScreenshotShortcut_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uctlAreaScreenshotShortcut.Changed
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

#End Region

#Region "Updates"

    Private Sub chkCheckForUpdates_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCheckForUpdates.CheckedChanged
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

#End Region

#Region "Annotations"

    Private Sub cmbTextFont_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTextFont.SelectedIndexChanged
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmbTextSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTextSize.SelectedIndexChanged
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub chkTextBold_SelectedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTextBold.SelectedChanged
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub chkTextItalic_SelectedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTextItalic.SelectedChanged
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub chkTextUnderline_SelectedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTextUnderline.SelectedChanged
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdTextColor_ColorSelected(ByVal sender As System.Object, ByVal e As clsColorEventArgs) Handles cmdTextColor.ColorSelected
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdShapeLineWidth_LineWidthSelected(ByVal sender As System.Object, ByVal e As clsLineWidthEventArgs) Handles cmdShapeLineWidth.LineWidthSelected
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdShapeColor_ColorSelected(ByVal sender As System.Object, ByVal e As clsColorEventArgs) Handles cmdShapeColor.ColorSelected
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdShapeLineStyle_LineStyleSelected(ByVal sender As System.Object, ByVal e As clsLineStyleEventArgs) Handles cmdShapeLineStyle.LineStyleSelected
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdHighlightColor_ColorSelected(ByVal sender As System.Object, ByVal e As clsColorEventArgs) Handles cmdHighlightColor.ColorSelected
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdInvertedHighlightColor_ColorSelected(ByVal sender As System.Object, ByVal e As clsColorEventArgs) Handles cmdInvertedHighlightColor.ColorSelected
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdImageBorderStyle_LineStyleSelected(ByVal sender As System.Object, ByVal e As clsLineStyleEventArgs) Handles cmdImageBorderStyle.LineStyleSelected
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

#End Region

#Region "Proxy"

    ''' <summary>
    ''' Besides flagging a change, calls InitUpdateProxyEnabled each time the checkbox toggles.
    ''' </summary>
    Private Sub chkUpdateUseProxy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUpdateUseProxy.CheckedChanged
        Try
            mblnChanged = True
            InitUpdateProxyEnabled()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub txtUpdateProxyAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUpdateProxyAddress.TextChanged
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub numUpdateProxyPort_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numUpdateProxyPort.ValueChanged
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as chkUpdateUseProxy_CheckedChanged: flags the change, then calls
    ''' InitUpdateProxyEnabled.
    ''' </summary>
    Private Sub chkUpdateProxyAuthentication_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUpdateProxyAuthentication.CheckedChanged
        Try
            mblnChanged = True
            InitUpdateProxyEnabled()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

#End Region

#Region "General"

    ''' <summary>
    ''' Only marks the settings as changed.
    ''' </summary>
    Private Sub chkNoServerMessageAtStart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNoServerMessageAtStart.CheckedChanged
        Try
            mblnChanged = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region


End Class
