''' <summary>
''' Drop-down button that shows its stored line style as a short dashed stroke and owns a
''' frmLineStyleDropDownWindow. When the window opens, InitOpenWindow hands it the stored style. The
''' window's LineStyleSelected updates the stored style, repaints this button and is re-raised to
''' this button's listeners. Its MouseOverLineStyle only triggers a repaint and is forwarded
''' unchanged. The window is created once in the constructor and reused for every opening.
''' </summary>
Public Class uctlLineStyleDropDownButton
    Inherits uctlDropDownButton

    Dim mintLineStyle As enumLineStyle
    Private WithEvents mfrmLineStyleWindow As frmLineStyleDropDownWindow

    Public Event LineStyleSelected(ByVal sender As Object, ByVal e As clsLineStyleEventArgs)
    Public Event MouseOverLineStyle(ByVal sender As Object, ByVal e As clsLineStyleEventArgs)

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Passing Me gives the window a reference back to this button.
        mfrmLineStyleWindow = New frmLineStyleDropDownWindow(Me)
        ' Registers the window with the base class, which is expected to open it.
        Me.DropDownWindow = mfrmLineStyleWindow
    End Sub

    Public Property LineStyle() As enumLineStyle
        Get
            Return mintLineStyle
        End Get
        Set(ByVal Value As enumLineStyle)
            mintLineStyle = Value
            Me.Invalidate()
        End Set
    End Property

    Friend Overrides Sub OnPaintButton(ByVal g As Graphics)
        ' None draws nothing, so the face shows only what the base class paints.
        If mintLineStyle = RallaLin.enumLineStyle.None Then Return
        Dim objPen As New Pen(Color.Black)
        Select Case mintLineStyle
            Case RallaLin.enumLineStyle.Solid : objPen.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
            Case RallaLin.enumLineStyle.Dash : objPen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
            Case RallaLin.enumLineStyle.Dot : objPen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
            Case RallaLin.enumLineStyle.DashDot : objPen.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDot
            Case RallaLin.enumLineStyle.DashDotDot : objPen.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDotDot
        End Select
        objPen.Width = 3
        ' The stroke is fixed at x = 2 to 22 regardless of the button's width. Its vertical
        ' position is Height / 2 - 1.5, rounded by CInt.
        g.DrawLine(objPen, 2, CInt((Me.Height / 2) - objPen.Width / 2), 22, CInt((Me.Height / 2) - objPen.Width / 2))
        objPen.Dispose()
    End Sub

    Friend Overrides Sub InitOpenWindow()
        ' Passes the stored style to the window each time it opens.
        mfrmLineStyleWindow.SelectLineStyle(mintLineStyle)
    End Sub

    Private Sub mfrmLineWindow_LineWidthSelected(ByVal sender As Object, ByVal e As clsLineStyleEventArgs) Handles mfrmLineStyleWindow.LineStyleSelected
        ' Only this handler changes the stored style from the window's side. Listeners then see
        ' the new value through LineStyle.
        mintLineStyle = e.LineStyle
        Me.Invalidate()
        RaiseEvent LineStyleSelected(Me, e)
    End Sub

    Private Sub mfrmLineWindow_MouseOverLineWidth(ByVal sender As Object, ByVal e As clsLineStyleEventArgs) Handles mfrmLineStyleWindow.MouseOverLineStyle
        ' Hover does not change the stored style. It only repaints this button before forwarding
        ' the event.
        Me.Invalidate()
        RaiseEvent MouseOverLineStyle(Me, e)
    End Sub

End Class
