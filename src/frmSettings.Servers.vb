' Settings dialog that copies every value from clsSettings into its controls on load, lets the
' user change them, and on closing writes them all back and calls clsSettings.SaveSettings. Saving
' happens when the dialog closes with OK, or when the user answers Yes to the unsaved-changes
' prompt that appears if mblnChanged is set. Servers and custom commands are edited in working
' lists (mobjServerList, mobjCustomCommandList), and those lists replace the stored ones only on
' save. After every server add, edit or delete, InitServer rebuilds the grid ordered by each
' server's Index and InitServerButtons refreshes the buttons. Each server's editability, icon and
' type name come from the factory that clsServerFactoryLoader.GetFactory returns for its
' ServerType.
Partial Public Class frmSettings
    Inherits frmFormBase

    ''' <summary>
    ''' Read-only access to mblnRestartApplication for the code that shows this dialog.
    ''' </summary>
    Public ReadOnly Property RestartApplication() As Boolean
        Get
            Return mblnRestartApplication
        End Get
    End Property

    ''' <summary>
    ''' Set this before the form loads, because the Load handler reads mblnShowServerList only at
    ''' its end to decide whether to open the server tab first.
    ''' </summary>
    Public Property ShowServerList() As Boolean
        Get
            Return mblnShowServerList
        End Get
        Set(ByVal value As Boolean)
            mblnShowServerList = value
        End Set
    End Property

    ''' <summary>
    ''' Fills the controls tab by tab from clsSettings, then builds the grids and translates the
    ''' form. It clears mblnInitialize and mblnChanged last, so any flag set while the controls were
    ''' being filled is discarded. An exception at any step skips the rest of the loading and goes
    ''' to clsGEH.ErrorHandler.
    ''' </summary>
    Private Sub frmSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Language
            cmbLanguage.DataSource = clsNLS.NLS.Languages
            ' Binding the DataSource already selects an item; the loop then picks the language
            ' whose ID matches clsSettings.LanguageID, ignoring case. If no ID matches, the bound
            ' selection stays.
            For Each objLanguage As clsLanguage In clsNLS.NLS.Languages
                If objLanguage.ID.ToUpper = clsSettings.LanguageID.ToUpper Then
                    cmbLanguage.SelectedItem = objLanguage
                    Exit For
                End If
            Next

            'General
            uctlScreenshotShortcut.Shortcut = New clsShortcut(clsSettings.ScreenshotShortcutModifier, clsSettings.ScreenshotShortcutKey)
            uctlAreaScreenshotShortcut.Shortcut = New clsShortcut(clsSettings.AreaScreenshotShortcutModifier, clsSettings.AreaScreenshotShortcutKey)
            chkPlayScreenshotSound.Checked = clsSettings.PlayScreenshotSound
            chkShowMouseCursor.Checked = clsSettings.ShowMouseCursor
            uctlDelayedScreenshotShortcut.Shortcut = New clsShortcut(clsSettings.DelayedScreenshotShortcutModifier, clsSettings.DelayedScreenshotShortcutKey)
            ' NumericUpDown throws when Value is outside its Minimum–Maximum range, which would
            ' end loading at the Catch below.
            numDelayedScreenshotDelayTime.Value = clsSettings.DelayedScreenshotDelayTime

            'Default Values
            For Each objFont As FontFamily In cmbTextFont.Items
                ' The font names are compared case-sensitively. If none matches, SelectedItem is
                ' left as it is, and the check in FormClosing stops the save while it is Nothing.
                If objFont.Name = clsSettings.TextDefaultFontName Then
                    cmbTextFont.SelectedItem = objFont
                    Exit For
                End If
            Next
            ' This selects only if the combo holds an item equal to the stored Single. On save the
            ' item is read back with CType to Single.
            cmbTextSize.SelectedItem = clsSettings.TextDefaultSize
            cmdTextColor.Color = clsSettings.TextDefaultColor
            ' Each check box tests one flag of the stored style. For example, Bold Or Italic (1 Or
            ' 2 = 3) And Bold gives 1, so Bold is checked; 3 And Underline (4) gives 0, so
            ' Underline is left unchecked.
            chkTextBold.Selected = (clsSettings.TextDefaultStyle And Drawing.FontStyle.Bold) = Drawing.FontStyle.Bold
            chkTextItalic.Selected = (clsSettings.TextDefaultStyle And Drawing.FontStyle.Italic) = Drawing.FontStyle.Italic
            chkTextUnderline.Selected = (clsSettings.TextDefaultStyle And Drawing.FontStyle.Underline) = Drawing.FontStyle.Underline
            cmdShapeLineWidth.LineWidth = clsSettings.ShapeDefaultLineWidth
            cmdShapeColor.Color = clsSettings.ShapeDefaultColor
            cmdShapeLineStyle.LineStyle = clsSettings.ShapeDefaultLineStyle
            cmdHighlightColor.Color = clsSettings.HighlightDefaultColor
            cmdInvertedHighlightColor.Color = clsSettings.InvertedHighlightDefaultColor
            cmdNoScreenshotBackColor.Color = clsSettings.NoScreenshotDefaultBackColor
            cmdImageBorderStyle.LineStyle = clsSettings.ImageDefaultBorderStyle

            'update
            chkCheckForUpdates.Checked = clsSettings.CheckForUpdates
            chkUpdateUseProxy.Checked = clsSettings.UpdateUseProxy
            txtUpdateProxyAddress.Text = clsSettings.UpdateProxyAddress
            numUpdateProxyPort.Value = clsSettings.UpdateProxyPort
            chkUpdateProxyAuthentication.Checked = clsSettings.UpdateUseProxyAuthentication
            txtUpdateProxyUserName.Text = clsSettings.UpdateProxyAuthenticationUser
            txtUpdateProxyPassword.Text = clsSettings.UpdateProxyAuthenticationPassword

            'server list
            mobjServerList = New List(Of clsServer)
            ' The list is new, so adding or removing servers in the dialog leaves
            ' clsSettings.ServerList unchanged until the save in FormClosing assigns this list.
            For Each objServer As clsServer In clsSettings.ServerList
                mobjServerList.Add(objServer)
            Next
            chkNoServerMessageAtStart.Checked = clsSettings.NoServerMessageAtStart

            'commands
            mobjCustomCommandList = New ArrayList
            ' A new ArrayList, for the same reason as the server list: command edits reach
            ' clsSettings.CustomCommandList only on save.
            For Each objCustomCommand As clsCustomCommand In clsSettings.CustomCommandList
                mobjCustomCommandList.Add(objCustomCommand)
            Next

            'magnifier
            cmbMagnifierStyle.Items.Add(New clsMagnifierStyle(enumMagnifierStyle.RoundGlass, clsNLS.NLS.GetTranslation(222)))
            cmbMagnifierStyle.Items.Add(New clsMagnifierStyle(enumMagnifierStyle.Rectangle, clsNLS.NLS.GetTranslation(223)))
            ' The two styles are added with translated captions, and the stored style is matched
            ' by its Style enum value, not by its caption.
            For Each objMagnifierStyle As clsMagnifierStyle In cmbMagnifierStyle.Items
                If objMagnifierStyle.Style = clsSettings.MagnifierStyle Then
                    cmbMagnifierStyle.SelectedItem = objMagnifierStyle
                    Exit For
                End If
            Next
            uctlMagnifierShortcut.Shortcut = New clsShortcut(clsSettings.MagnifierShortcutModifier, clsSettings.MagnifierShortcutKey)
            numMagnifierSize.Value = clsSettings.MagnifierSize
            numMagnifierZoomFactor.Value = clsSettings.MagnifierZoomFactor

            ' These run only after the working lists are filled, because InitServer builds the
            ' grid from mobjServerList.
            InitServer()
            InitCustomCommands()
            InitUpdateProxyEnabled()

            clsNLS.NLS.Translate(Me)
            ' The context menus are translated by separate calls, after the form.
            clsNLS.NLS.Translate(cmnuServerNew)
            clsNLS.NLS.Translate(cmnuServerEdit)
            clsNLS.NLS.Translate(cmnuCommandNew)
            clsNLS.NLS.Translate(cmnuCommandEdit)

            ' The columns are looked up by Name, so these strings must match the column names in
            ' the grid definitions.
            gridServer.Columns("ServerType").HeaderText = clsNLS.NLS.GetTranslation(149)
            gridServer.Columns("ServerName").HeaderText = clsNLS.NLS.GetTranslation(84)
            gridServer.Columns("ServerSettings").HeaderText = clsNLS.NLS.GetTranslation(233)

            gridCustomCommands.Columns("CustomCommandColumnName").HeaderText = clsNLS.NLS.GetTranslation(86)
            gridCustomCommands.Columns("CustomCommandColumnURL").HeaderText = clsNLS.NLS.GetTranslation(87)
            gridCustomCommands.Columns("CustomCommandColumnShortcut").HeaderText = clsNLS.NLS.GetTranslation(88)

            mblnInitialize = False
            mblnChanged = False

            ' If ShowServerList was set, the server tab opens first instead of the default tab.
            If mblnShowServerList = True Then
                tabSettings.SelectedTab = tabServer
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Decides whether to save. OK always saves without asking. Any other close saves only if
    ''' mblnChanged is set and the user answers Yes; Cancel keeps the form open. Every validation
    ''' runs before any value is written, so a failed check cancels the close with clsSettings
    ''' untouched.
    ''' </summary>
    Private Sub frmSettings_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim blnSave As Boolean
        Try
            If Me.DialogResult = Windows.Forms.DialogResult.OK Then
                blnSave = True
            Else
                If mblnChanged = True Then
                    ' Yes saves, No closes without saving, and Cancel aborts the close.
                    Select Case MessageBox.Show(Me, clsNLS.NLS.GetTranslation(78), Me.Text, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                        Case DialogResult.Yes
                            blnSave = True
                        Case DialogResult.No
                            blnSave = False
                        Case DialogResult.Cancel
                            'cancel
                            e.Cancel = True
                            Exit Sub
                    End Select
                Else
                    blnSave = False
                End If
            End If

            If blnSave = True Then

                'Update proxy Address
                txtUpdateProxyAddress.Text = txtUpdateProxyAddress.Text.Trim
                ' The trimmed text is written back into the box, so the saved address has no
                ' surrounding spaces. An address of "  " becomes "", and with the proxy enabled
                ' that blocks the close and shows the update tab.
                If chkUpdateUseProxy.Checked AndAlso txtUpdateProxyAddress.Text.Length = 0 Then
                    tabSettings.SelectedTab = tabUpdate
                    txtUpdateProxyAddress.Focus()
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(79), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    e.Cancel = True
                    Exit Sub
                End If

                'Double Shortcuts
                Dim objDoubleShortcut As clsShortcut = Nothing
                ' IsDoubleShortcutExist hands back the conflicting shortcut through
                ' objDoubleShortcut, whose ToString fills the message.
                If IsDoubleShortcutExist(objDoubleShortcut) = True Then
                    MessageBox.Show(Me, String.Format(clsNLS.NLS.GetTranslation(80), objDoubleShortcut.ToString) & vbNewLine & vbNewLine & clsNLS.NLS.GetTranslation(81), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    e.Cancel = True
                    Exit Sub
                End If

                ' This is reached when no font name matched at load, or when the user cleared the
                ' selection.
                If IsNothing(cmbTextFont.SelectedItem) Then
                    MessageBox.Show(Me, clsNLS.NLS.GetTranslation(28), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    tabSettings.SelectedTab = tabDefaultValues
                    cmbTextFont.Focus()
                    e.Cancel = True
                    Exit Sub
                End If

                ' From here on the values are written to clsSettings; nothing below cancels the
                ' close.
                clsSettings.LanguageID = DirectCast(cmbLanguage.SelectedItem, clsLanguage).ID

                'General
                clsSettings.ScreenshotShortcutModifier = uctlScreenshotShortcut.Shortcut.Modifier
                clsSettings.ScreenshotShortcutKey = uctlScreenshotShortcut.Shortcut.Key
                clsSettings.AreaScreenshotShortcutModifier = uctlAreaScreenshotShortcut.Shortcut.Modifier
                clsSettings.AreaScreenshotShortcutKey = uctlAreaScreenshotShortcut.Shortcut.Key
                clsSettings.PlayScreenshotSound = chkPlayScreenshotSound.Checked
                clsSettings.ShowMouseCursor = chkShowMouseCursor.Checked
                clsSettings.DelayedScreenshotShortcutModifier = uctlDelayedScreenshotShortcut.Shortcut.Modifier
                clsSettings.DelayedScreenshotShortcutKey = uctlDelayedScreenshotShortcut.Shortcut.Key
                ' CInt rounds the Decimal half to even, so 2.5 becomes 2 and 3.5 becomes 4.
                clsSettings.DelayedScreenshotDelayTime = CInt(numDelayedScreenshotDelayTime.Value)

                'Default Values
                clsSettings.TextDefaultFontName = DirectCast(cmbTextFont.SelectedItem, FontFamily).Name
                clsSettings.TextDefaultSize = CType(cmbTextSize.SelectedItem, Single)
                clsSettings.TextDefaultColor = cmdTextColor.Color
                ' Rebuilds the flag value from the three check boxes. For example, Bold and
                ' Underline give 0 Or 1 Or 4 = 5.
                Dim bstStyle As Drawing.FontStyle = Drawing.FontStyle.Regular
                If chkTextBold.Selected = True Then
                    bstStyle = bstStyle Or Drawing.FontStyle.Bold
                End If
                If chkTextItalic.Selected = True Then
                    bstStyle = bstStyle Or Drawing.FontStyle.Italic
                End If
                If chkTextUnderline.Selected = True Then
                    bstStyle = bstStyle Or Drawing.FontStyle.Underline
                End If
                clsSettings.TextDefaultStyle = bstStyle
                clsSettings.ShapeDefaultLineWidth = cmdShapeLineWidth.LineWidth
                clsSettings.ShapeDefaultColor = cmdShapeColor.Color
                clsSettings.ShapeDefaultLineStyle = cmdShapeLineStyle.LineStyle
                clsSettings.HighlightDefaultColor = cmdHighlightColor.Color
                clsSettings.InvertedHighlightDefaultColor = cmdInvertedHighlightColor.Color
                clsSettings.NoScreenshotDefaultBackColor = cmdNoScreenshotBackColor.Color
                clsSettings.ImageDefaultBorderStyle = cmdImageBorderStyle.LineStyle

                'update
                clsSettings.CheckForUpdates = chkCheckForUpdates.Checked
                clsSettings.UpdateUseProxy = chkUpdateUseProxy.Checked
                clsSettings.UpdateProxyAddress = txtUpdateProxyAddress.Text
                clsSettings.UpdateProxyPort = CInt(numUpdateProxyPort.Value)
                clsSettings.UpdateUseProxyAuthentication = chkUpdateProxyAuthentication.Checked
                clsSettings.UpdateProxyAuthenticationUser = txtUpdateProxyUserName.Text
                clsSettings.UpdateProxyAuthenticationPassword = txtUpdateProxyPassword.Text

                'server list
                clsSettings.ServerList = mobjServerList
                ' The working server list has just replaced clsSettings.ServerList as a whole,
                ' including any new, edited, deleted or reordered entries.
                clsSettings.NoServerMessageAtStart = chkNoServerMessageAtStart.Checked

                'commands
                clsSettings.CustomCommandList = mobjCustomCommandList

                'magnifier
                clsSettings.MagnifierStyle = DirectCast(cmbMagnifierStyle.SelectedItem, clsMagnifierStyle).Style
                clsSettings.MagnifierShortcutModifier = uctlMagnifierShortcut.Shortcut.Modifier
                clsSettings.MagnifierShortcutKey = uctlMagnifierShortcut.Shortcut.Key
                clsSettings.MagnifierSize = CInt(numMagnifierSize.Value)
                clsSettings.MagnifierZoomFactor = CInt(numMagnifierZoomFactor.Value)

                ' Called only after every property has been assigned, so the whole settings set is
                ' saved at once.
                clsSettings.SaveSettings()

            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#Region "Server"

    ''' <summary>
    ''' Keys a SortedList by each server's Index, so the rows appear in Index order whatever order
    ''' the list holds. For example, Indexes 3, 1, 2 show as 1, 2, 3. Two servers with the same
    ''' Index make SortedList.Add throw, and the grid is then not rebuilt.
    ''' </summary>
    Private Sub InitServer()
        Try
            Dim objServerViewList As New SortedList
            For Each objServer As clsServer In mobjServerList
                objServerViewList.Add(objServer.Index, New clsServerView(objServer))
            Next
            gridServer.AutoGenerateColumns = False
            ' Setting DataSource to Nothing first makes the grid drop its old binding before it
            ' binds the new Values collection.
            gridServer.DataSource = Nothing
            gridServer.DataSource = objServerViewList.Values
            InitServerButtons()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Edit is enabled only when the selected server's factory is Editable, while Delete, Up and
    ''' Down need only a selected row. The context-menu items then follow the Edit and Delete
    ''' states.
    ''' </summary>
    Private Sub InitServerButtons()
        Try
            If gridServer.SelectedRows.Count > 0 Then
                Dim objServerFactory As clsServerFactory = clsServerFactoryLoader.GetFactory(DirectCast(gridServer.SelectedRows(0).DataBoundItem, clsServerView).Server.ServerType)
                cmdServerEdit.Enabled = objServerFactory.Editable
                cmdServerDelete.Enabled = True
                cmdServerUp.Enabled = True
                cmdServerDown.Enabled = True
            Else
                cmdServerEdit.Enabled = False
                cmdServerDelete.Enabled = False
                cmdServerUp.Enabled = False
                cmdServerDown.Enabled = False
            End If
            cmdServerCEditOpen.Visible = cmdServerEdit.Enabled
            cmdServerCEditDelete.Visible = cmdServerDelete.Enabled


        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' frmServerType receives the working list. The chosen type's factory creates the server with
    ''' Index Count + 1, which places it last; with three servers the new one gets 4. Nothing is
    ''' added unless NewServer returns True.
    ''' </summary>
    Private Sub NewServer()
        Try
            Using frm As New frmServerType(mobjServerList)
                If frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    'GetFactory
                    Dim objServer As clsServer = Nothing
                    If clsServerFactoryLoader.GetFactory(frm.ServerType).NewServer(Me, mobjServerList.Count + 1, objServer) = True Then
                        mobjServerList.Add(objServer)
                        mblnChanged = True
                        InitServer()
                        SelectServer(objServer.Index)
                    End If
                End If
            End Using
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the editor only for Editable types. The position is taken before editing, and after a
    ''' successful edit objServer is put back at that same position, so the list order is kept. The
    ''' grid is then rebuilt and the row reselected by Index.
    ''' </summary>
    Private Sub EditServer()
        Try
            If gridServer.SelectedRows.Count > 0 Then

                Dim objServer As clsServer = DirectCast(gridServer.SelectedRows(0).DataBoundItem, clsServerView).Server
                Dim objServerFactory As clsServerFactory = clsServerFactoryLoader.GetFactory(objServer.ServerType)

                If objServerFactory.Editable Then

                    Dim intIndex As Integer = mobjServerList.IndexOf(objServer)

                    If objServerFactory.EditServer(objServer, Me) = True Then

                        mobjServerList.RemoveAt(intIndex)
                        mobjServerList.Insert(intIndex, objServer)

                        mblnChanged = True
                        InitServer()
                        SelectServer(objServer.Index)
                    End If

                End If

            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' After removal, the remaining servers are sorted by Index and renumbered from 1, so the
    ''' Indexes stay contiguous. For example, deleting 2 from 1, 2, 3, 4 leaves 1, 3, 4, which
    ''' become 1, 2, 3. Without this step, the next NewServer would get Count + 1 = 4, clash with
    ''' the existing 4, and make InitServer's SortedList.Add throw.
    ''' </summary>
    Private Sub DeleteServer()
        Try
            If gridServer.SelectedRows.Count > 0 Then

                If MessageBox.Show(Me, clsNLS.NLS.GetTranslation(82), Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                    'remove server
                    mobjServerList.Remove((DirectCast(gridServer.SelectedRows(0).DataBoundItem, clsServerView).Server))
                    mblnChanged = True

                    'reset Index
                    Dim objServerList As New SortedList
                    For Each objServer As clsServer In mobjServerList
                        objServerList.Add(objServer.Index, objServer)
                    Next
                    Dim i As Integer = 1
                    For Each objServer As clsServer In objServerList.Values
                        objServer.Index = i
                        i += 1
                    Next
                    InitServer()
                End If

            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Selects the first row whose view has the given Index. If no row matches, the selection is
    ''' unchanged.
    ''' </summary>
    Private Sub SelectServer(ByVal intIndex As Integer)
        Try
            For Each objRow As DataGridViewRow In gridServer.Rows
                If DirectCast(objRow.DataBoundItem, clsServerView).Index = intIndex Then
                    objRow.Selected = True
                    Exit For
                End If
            Next
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The button, the key handler and the context menus all share the same NewServer, EditServer
    ''' and DeleteServer routines.
    ''' </summary>
    Private Sub cmdServerNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdServerNew.Click
        Try
            NewServer()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdServerEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdServerEdit.Click
        Try
            EditServer()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdServerDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdServerDelete.Click
        Try
            DeleteServer()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Owner-draws only the first column's data cells; RowIndex -1 is the header. The factory's
    ''' Image15 is drawn at +2, +2, and the type name is drawn after it. For example, with a
    ''' 15-pixel icon the text starts at X + 19 with width Width − 17. Without an icon the offset is
    ''' 0. Setting e.Handled skips the default painting.
    ''' </summary>
    Private Sub gridServer_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles gridServer.CellPainting
        Try

            If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then

                'Background
                e.PaintBackground(e.ClipBounds, (e.State And DataGridViewElementStates.Selected) = DataGridViewElementStates.Selected)

                Dim objServerView As clsServerView = DirectCast(gridServer.Rows(e.RowIndex).DataBoundItem, clsServerView)
                Dim imgServer As Image = clsServerFactoryLoader.GetFactory(objServerView.ServerType).Image15

                Dim intOffsetX As Integer
                If IsNothing(imgServer) = False Then
                    'Image
                    e.Graphics.DrawImage(imgServer, e.CellBounds.X + 2, e.CellBounds.Y + 2)
                    intOffsetX = imgServer.Width + 2
                End If

                'Text
                Dim objStringFormat As New StringFormat(StringFormatFlags.NoWrap)
                objStringFormat.LineAlignment = StringAlignment.Center
                objStringFormat.Trimming = StringTrimming.EllipsisCharacter
                ' The selected rows use the HighlightText brush so the text stays readable on the
                ' selection background.
                If (e.State And DataGridViewElementStates.Selected) = DataGridViewElementStates.Selected Then
                    e.Graphics.DrawString(clsServerFactoryLoader.GetFactory(objServerView.ServerType).ServerTypeName, gridServer.Font, System.Drawing.SystemBrushes.HighlightText, New Rectangle(e.CellBounds.X + intOffsetX + 2, e.CellBounds.Y, e.CellBounds.Width - intOffsetX, e.CellBounds.Height), objStringFormat)
                Else
                    e.Graphics.DrawString(clsServerFactoryLoader.GetFactory(objServerView.ServerType).ServerTypeName, gridServer.Font, System.Drawing.SystemBrushes.ControlText, New Rectangle(e.CellBounds.X + intOffsetX + 2, e.CellBounds.Y, e.CellBounds.Width - intOffsetX, e.CellBounds.Height), objStringFormat)
                End If

                objStringFormat.Dispose()

                e.Handled = True

            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The equality test needs Ctrl alone, so Ctrl+Shift+N does nothing. Enter and Delete set
    ''' e.Handled, which stops the grid's own handling of those keys, such as Enter moving to the
    ''' next row.
    ''' </summary>
    Private Sub gridServer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gridServer.KeyDown
        Try
            Select Case e.KeyCode
                Case Keys.N
                    If Control.ModifierKeys = Keys.Control Then
                        NewServer()
                    End If
                Case Keys.O
                    If Control.ModifierKeys = Keys.Control Then
                        EditServer()
                    End If
                Case Keys.Enter
                    EditServer()
                    e.Handled = True
                Case Keys.Delete
                    DeleteServer()
                    e.Handled = True
            End Select
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Edits whichever row is selected, even when the double-click lands on a header or an empty
    ''' area.
    ''' </summary>
    Private Sub gridServer_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridServer.MouseDoubleClick
        Try
            EditServer()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' A right-click on a cell selects its row first, so the edit menu acts on that row. A
    ''' right-click on headers or on empty space, where the hit test gives index -1, shows the New
    ''' menu.
    ''' </summary>
    Private Sub gridServer_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridServer.MouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                Dim objHitTestInfo As DataGridView.HitTestInfo = gridServer.HitTest(e.X, e.Y)
                If objHitTestInfo.RowIndex >= 0 AndAlso objHitTestInfo.ColumnIndex >= 0 Then
                    gridServer.Rows(objHitTestInfo.RowIndex).Selected = True
                    cmnuServerEdit.Show(gridServer, e.X, e.Y)
                Else
                    cmnuServerNew.Show(gridServer, e.X, e.Y)
                End If
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

End Class
