' Draws a fixed 34x22 split button. Columns 23 and up are a drop-down zone, and the rest acts as
' an ordinary button. A left mouse press in the zone calls InitOpenWindow, which subclasses can
' override to prepare the window, then shows DropDownWindow if one is set. A click outside the
' zone raises this class's Click event. The window's VisibleChanged event is turned into
' DropDownWindowOpen or DropDownWindowClosed.
Imports System
Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class uctlDropDownButton
    Inherits uctlButton

    Event Click(ByVal sender As Object, ByVal e As System.EventArgs)
    Event DropDownWindowOpen(ByVal sender As Object, ByVal e As System.EventArgs)
    Event DropDownWindowClosed(ByVal sender As Object, ByVal e As System.EventArgs)

#Region " Protected "
    ''' <summary>
    ''' The setter moves the VisibleChanged handler from the old window to the new one, so only the
    ''' current window raises the open and closed events.
    ''' </summary>
    Protected Property DropDownWindow() As frmDropDownWindow
        Get
            Return mfrmDropDownWindow
        End Get
        Set(ByVal value As frmDropDownWindow)
            If Not IsNothing(mfrmDropDownWindow) Then
                RemoveHandler mfrmDropDownWindow.VisibleChanged, AddressOf DropDownWindow_VisibleChanged
            End If
            mfrmDropDownWindow = value
            If Not IsNothing(mfrmDropDownWindow) Then
                AddHandler mfrmDropDownWindow.VisibleChanged, AddressOf DropDownWindow_VisibleChanged
            End If
        End Set
    End Property

#End Region

#Region " Private "
    Private mblnMouseOver As Boolean
    Private mfrmDropDownWindow As frmDropDownWindow
    Private Sub uctlButton_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Any resize is forced back to 34x22, the size that the drawing offsets and the drop-down
        ' zone rely on.
        Me.Size = New Size(34, 22)
    End Sub

    Private Sub uctlButton_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        ' While hovered, a line at column 23 marks the boundary of the drop-down zone.
        If mblnMouseOver Then
            Using pen As New Pen(ColorMouseOverBorder)
                e.Graphics.DrawLine(pen, 23, 0, 23, Me.Height - 1)
            End Using
        End If

        ' draw arrow
        Dim x As Integer = 26
        Dim y As Integer = 10
        e.Graphics.DrawLine(Pens.Black, x, y, x + 4, y)
        e.Graphics.DrawLine(Pens.Black, x + 1, y + 1, x + 3, y + 1)
        e.Graphics.DrawLine(Pens.Black, x + 2, y + 2, x + 2, y + 1)

        ' The base implementation draws nothing. Subclasses paint the button face here, and
        ' frmDropDownWindow calls the same method so the face also appears on its tab.
        OnPaintButton(e.Graphics)
    End Sub

    Private Sub uctlButton_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        mblnMouseOver = True
        Me.Invalidate()
    End Sub

    Private Sub uctlButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        mblnMouseOver = False
        Me.Invalidate()
    End Sub


    Private Sub uctlButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        If (e.Button = MouseButtons.Left) Then
            Dim blnOverDropDown As Boolean

            blnOverDropDown = IsOverDropDown(e.X, e.Y)

            If blnOverDropDown Then
                ' This runs before showing, so an override can create or assign DropDownWindow on
                ' first use.
                InitOpenWindow()

                If Not IsNothing(mfrmDropDownWindow) Then
                    mfrmDropDownWindow.Show()
                End If
            End If
        End If
    End Sub

    Friend Overridable Sub OnPaintButton(ByVal g As Graphics)
    End Sub

    Friend Overridable Sub InitOpenWindow()
    End Sub

    Private Function IsOverDropDown(ByVal intX As Integer, ByVal intY As Integer) As Boolean
        ' With the fixed width of 34, the zone covers columns 23 to 33. A press at x=25 opens the
        ' window, and one at x=10 does not.
        Return (New Rectangle(23, 0, Me.Width - 23, Me.Height)).Contains(intX, intY)
    End Function

    Private Sub uctlDropDownButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        ' The click position is read from the current mouse position, because EventArgs carries no
        ' coordinates.
        Dim ptClient As Point = Me.PointToClient(MousePosition)
        If (Not IsOverDropDown(ptClient.X, ptClient.Y)) Then
            RaiseEvent Click(sender, e)
        End If
    End Sub

    Private Sub DropDownWindow_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If mfrmDropDownWindow.Visible Then
            RaiseEvent DropDownWindowOpen(Me, New System.EventArgs)
        Else
            RaiseEvent DropDownWindowClosed(Me, New System.EventArgs)
        End If
    End Sub
#End Region

End Class
