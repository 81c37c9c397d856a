' Lets the user pick a server from an owner-drawn combo box and hosts, in a panel, a child control
' built for that server's type, which is swapped each time the selection changes. The child
' control comes from a factory keyed by the server's type. Its send events are relayed to the
' host: BeginSending creates a progress window, ShowProgress and HideProgress toggle it, and
' EndSending closes and disposes it. The progress handlers depend on BeginSending having run
' first, because they use the form it creates. Small event-argument classes carry the server name,
' progress message, success flag and a settable image.
Option Strict On
Option Explicit On

Public Class uctlServerControlSelection

    ''' <summary>
    ''' The child control currently in pnlServerControl, or Nothing when no server is selected; its
    ''' events are wired to the ServerControl_ handlers below.
    ''' </summary>
    Private muctlServerControl As uctlServerControl
    ''' <summary>
    ''' Created in ServerControl_BeginSending, shown and hidden by the progress handlers, and
    ''' disposed in ServerControl_EndSending.
    ''' </summary>
    Private mfrmSendProgress As frmSendProgress
    ''' <summary>
    ''' Built once in the constructor and reused by every list-item draw so long names are cut off
    ''' on one line instead of wrapping.
    ''' </summary>
    Private mobjTextFormat As StringFormat

    Public Event BeginSending(ByVal sender As Object, ByVal e As clsBeginSendingEventArgs)
    Public Event EndSending(ByVal sender As Object, ByVal e As clsEndSendingEventArgs)
    ''' <summary>
    ''' ByRef lets a handler replace the args object, and a handler can also set its Image so the
    ''' raiser can read it back after the event returns.
    ''' </summary>
    Public Event GetImageRequest(ByVal sender As Object, ByRef e As clsGetImageEventArgs)
    Public Event SelectedServerChanged(ByVal sender As Object, ByVal e As EventArgs)
    Public Event OpenSettings(ByVal sender As Object, ByVal e As EventArgs)

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        mobjTextFormat = New System.Drawing.StringFormat(Drawing.StringFormatFlags.NoWrap)
        mobjTextFormat.Trimming = StringTrimming.Character

    End Sub

    Public ReadOnly Property SelectedServer() As clsServer
        Get
            ' Returns Nothing when nothing is selected; DirectCast throws if the bound list holds
            ' anything other than clsServer.
            If IsNothing(cmbServer.SelectedItem) = True Then
                Return Nothing
            End If
            Return DirectCast(cmbServer.SelectedItem, clsServer)
        End Get
    End Property

    Public Sub InitServer(ByVal objServerList As IList)
        Try
            'bindin data to the servers combo
            cmbServer.DataSource = Nothing
            cmbServer.DataSource = objServerList
            'init the server control
            InitServerControl()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Matches on clsServer.Index, not on position in the combo; if no server matches, the
    ''' selection is left as it was. A changed selection raises SelectedIndexChanged, which rebuilds
    ''' the child control.
    ''' </summary>
    Public Sub SelectServer(ByVal intServerIndex As Integer)
        Try
            Dim objServer As clsServer
            For Each objServer In cmbServer.Items
                If objServer.Index = intServerIndex Then
                    cmbServer.SelectedItem = objServer
                    Exit For
                End If
            Next
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub InitServerControl()
        Try
            'remove current control if exists
            If IsNothing(muctlServerControl) = False Then
                ' The old control is removed and unsubscribed before a new one is created, so it
                ' no longer calls back into these handlers.
                pnlServerControl.Controls.Remove(muctlServerControl)
                RemoveHandler muctlServerControl.BeginSending, AddressOf ServerControl_BeginSending
                RemoveHandler muctlServerControl.ShowProgress, AddressOf ServerControl_ShowProgress
                RemoveHandler muctlServerControl.HideProgress, AddressOf ServerControl_HideProgress
                RemoveHandler muctlServerControl.EndSending, AddressOf ServerControl_EndSending
                RemoveHandler muctlServerControl.GetImageRequest, AddressOf ServerControl_GetImageRequest
                muctlServerControl = Nothing
            End If
            If IsNothing(cmbServer.SelectedItem) = False Then
                'create server control
                Dim objServer As clsServer = DirectCast(cmbServer.SelectedItem, clsServer)
                ' The factory for the server's type supplies the control, so each server type gets
                ' its own UI.
                muctlServerControl = clsServerFactoryLoader.GetFactory(objServer.ServerType).ServerControl
                muctlServerControl.Server = objServer
                muctlServerControl.Location = New Point(0, 0)
                muctlServerControl.Width = pnlServerControl.Width
                ' Left, top and right anchoring makes the child stretch with the panel's width
                ' while keeping its own height.
                muctlServerControl.Anchor = DirectCast(AnchorStyles.Left Or AnchorStyles.Top Or AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
                pnlServerControl.Controls.Add(muctlServerControl)
                AddHandler muctlServerControl.BeginSending, AddressOf ServerControl_BeginSending
                AddHandler muctlServerControl.ShowProgress, AddressOf ServerControl_ShowProgress
                AddHandler muctlServerControl.HideProgress, AddressOf ServerControl_HideProgress
                AddHandler muctlServerControl.EndSending, AddressOf ServerControl_EndSending
                AddHandler muctlServerControl.GetImageRequest, AddressOf ServerControl_GetImageRequest
            End If
            ' With no child, the control shrinks to a fixed 95 pixels and shows the "no server"
            ' label and the settings button. Otherwise its height is the combo, Panel1 and child
            ' heights added together, so the whole child is visible.
            If IsNothing(muctlServerControl) = True Then
                Me.lblNoServerSelected.Visible = True
                Me.cmdSettings.Visible = True
                Me.Height = 95
            Else
                Me.lblNoServerSelected.Visible = False
                Me.cmdSettings.Visible = False
                Me.Height = cmbServer.Height + Panel1.Height + muctlServerControl.Height
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmbServer_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles cmbServer.DrawItem
        Try
            Dim intTextLeft As Integer

            ' Index is -1 when there is no item to paint, and then nothing is drawn, not even the
            ' background.
            If e.Index > -1 Then

                'servers combo

                'get server
                Dim objServer As clsServer = DirectCast(cmbServer.Items(e.Index), clsServer)

                'get factory
                Dim objServerFactory As clsServerFactory = clsServerFactoryLoader.GetFactory(objServer.ServerType)

                'draw background
                e.DrawBackground()

                'draw image
                Dim imgServerImage As Image = objServerFactory.Image15
                If Not IsNothing(imgServerImage) = True Then
                    ' The closed box's edit area draws the icon flush at the corner; dropdown
                    ' items inset it by 2 pixels. For an icon 15 pixels wide, the text starts at
                    ' 15 in the edit area and at 17 in the list.
                    If (e.State And DrawItemState.ComboBoxEdit) = DrawItemState.ComboBoxEdit Then
                        e.Graphics.DrawImage(imgServerImage, e.Bounds.X, e.Bounds.Y)
                        intTextLeft = imgServerImage.Width
                    Else
                        e.Graphics.DrawImage(imgServerImage, e.Bounds.X + 2, e.Bounds.Y + 2)
                        intTextLeft = imgServerImage.Width + 2
                    End If
                Else
                    intTextLeft = 0
                End If

                'draw text
                Using objPen As Pen = New Pen(e.ForeColor)
                    If (e.State And DrawItemState.ComboBoxEdit) = DrawItemState.ComboBoxEdit Then
                        e.Graphics.DrawString(objServer.ServerName, cmbServer.Font, objPen.Brush, New RectangleF(e.Bounds.X + intTextLeft, e.Bounds.Y, e.Bounds.Width, 15))
                    Else
                        ' List items use two 15-pixel rows, matching the 30 set in MeasureItem:
                        ' the bold name beside the icon, then Description1 in a 7-point font from
                        ' the item's left edge.
                        Using objFontTitle As Font = New Font(cmbServer.Font, FontStyle.Bold), objFontDescription As Font = New Font(cmbServer.Font.FontFamily, 7)
                            e.Graphics.DrawString(objServer.ServerName, objFontTitle, objPen.Brush, New RectangleF(e.Bounds.X + intTextLeft, e.Bounds.Y, e.Bounds.Width - intTextLeft, 15), mobjTextFormat)
                            e.Graphics.DrawString(objServer.Description1, objFontDescription, objPen.Brush, New RectangleF(e.Bounds.X, e.Bounds.Y + 15, e.Bounds.Width, 15), mobjTextFormat)
                        End Using

                        ' A separator on the item's bottom pixel row divides the two-row entries.
                        e.Graphics.DrawLine(SystemPens.ControlDark, e.Bounds.X, e.Bounds.Y + e.Bounds.Height - 1, e.Bounds.X + e.Bounds.Width, e.Bounds.Y + e.Bounds.Height - 1)

                        e.DrawFocusRectangle()
                    End If
                End Using

            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmbServer_MeasureItem(ByVal sender As Object, ByVal e As System.Windows.Forms.MeasureItemEventArgs) Handles cmbServer.MeasureItem
        Try
            ' Fixed height of two 15-pixel text rows for every item.
            e.ItemHeight = 30
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The child is rebuilt before the host is notified, so handlers of SelectedServerChanged
    ''' already see the new control and SelectedServer.
    ''' </summary>
    Private Sub cmbServer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbServer.SelectedIndexChanged
        Try
            InitServerControl()
            RaiseEvent SelectedServerChanged(Me, New EventArgs)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' A new progress form is made for each send and owned by the parent form, but stays hidden
    ''' until ShowProgress.
    ''' </summary>
    Private Sub ServerControl_BeginSending(ByVal sender As Object, ByVal e As clsBeginSendingEventArgs)
        Try
            'create send progress form
            mfrmSendProgress = New frmSendProgress()
            mfrmSendProgress.Owner = Me.ParentForm
            mfrmSendProgress.ServerName = e.ServerName
            RaiseEvent BeginSending(Me, e)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub ServerControl_ShowProgress(ByVal sender As Object, ByVal e As clsSendProgressEventArgs)
        Try
            ' If ShowProgress arrives without an earlier BeginSending, the field is Nothing and
            ' the exception goes to clsGEH.ErrorHandler.
            mfrmSendProgress.Message = e.Message
            mfrmSendProgress.Show()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub ServerControl_HideProgress(ByVal sender As Object, ByVal e As EventArgs)
        Try
            mfrmSendProgress.Hide()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub ServerControl_EndSending(ByVal sender As Object, ByVal e As clsEndSendingEventArgs)
        Try
            ' The form is detached from its owner, then closed and disposed; the field still
            ' refers to it until the next BeginSending replaces it.
            mfrmSendProgress.Owner = Nothing
            mfrmSendProgress.ForceClose()
            mfrmSendProgress.Dispose()
            RaiseEvent EndSending(Me, e)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub ServerControl_GetImageRequest(ByVal sender As Object, ByRef e As clsGetImageEventArgs)
        Try
            ' Passes on the child control as sender, unlike BeginSending, which uses Me. The ByRef
            ' args carry any image a handler sets back to the child.
            RaiseEvent GetImageRequest(sender, e)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSettings.Click
        Try
            ' The settings button, not this control, is passed as sender.
            RaiseEvent OpenSettings(sender, e)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

End Class

''' <summary>
''' Mutable so that a handler of GetImageRequest can supply the image.
''' </summary>
Public Class clsGetImageEventArgs

    Private mobjImage As Image
    Public Property Image() As Image
        Get
            Return mobjImage
        End Get
        Set(ByVal Value As Image)
            mobjImage = Value
        End Set
    End Property

End Class

''' <summary>
''' Carries the server name that ServerControl_BeginSending gives to the progress form.
''' </summary>
Public Class clsBeginSendingEventArgs

    Public Sub New(ByVal strServerName As String)
        mstrServerName = strServerName
    End Sub

    Private mstrServerName As String
    Public ReadOnly Property ServerName() As String
        Get
            Return mstrServerName
        End Get
    End Property

End Class

''' <summary>
''' Carries the text that ServerControl_ShowProgress puts on the progress form.
''' </summary>
Public Class clsSendProgressEventArgs

    Public Sub New(ByVal strMessage As String)
        mstrMessage = strMessage
    End Sub

    Private mstrMessage As String
    Public ReadOnly Property Message() As String
        Get
            Return mstrMessage
        End Get
    End Property

End Class

Public Class clsEndSendingEventArgs

    ''' <summary>
    ''' The flag tells the host whether the send succeeded.
    ''' </summary>
    Public Sub New(ByVal blnSuccessSend As Boolean)
        mblnSuccessSend = blnSuccessSend
    End Sub

    Private mblnSuccessSend As Boolean
    Public ReadOnly Property SuccessSend() As Boolean
        Get
            Return mblnSuccessSend
        End Get
    End Property

End Class
