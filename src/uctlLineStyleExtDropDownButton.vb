''' <summary>
''' Provides a drop-down button that paints the current line style as a short sample line and opens
''' a frmLineStyleExtDropDownWindow to pick another style. The window is created in the constructor
''' and assigned as the base DropDownWindow, and InitOpenWindow preselects the current style before
''' it opens. Selections from the window update the stored style and are re-raised with this button
''' as sender, while hover notifications are forwarded without changing the style.
''' </summary>
Public Class uctlLineStyleExtDropDownButton
    Inherits uctlDropDownButton


#Region "Members"
    Private mintLineStyle As enumLineStyle
    Private WithEvents mfrmLineStyleWindow As frmLineStyleExtDropDownWindow
#End Region

#Region "Events"
    Public Event LineStyleSelected(ByVal sender As Object, ByVal e As clsLineStyleEventArgs)
    Public Event MouseOverLineStyle(ByVal sender As Object, ByVal e As clsLineStyleEventArgs)
#End Region

#Region "Constructor"
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        mfrmLineStyleWindow = New frmLineStyleExtDropDownWindow(Me)
        Me.DropDownWindow = mfrmLineStyleWindow
    End Sub
#End Region

#Region "Properties"
    Public Property LineStyle() As enumLineStyle
        Get
            Return mintLineStyle
        End Get
        Set(ByVal value As enumLineStyle)
            mintLineStyle = value
            ' Repaints so the sample matches the new value.
            Invalidate()
        End Set
    End Property
#End Region

#Region "Methods"
    Friend Overrides Sub OnPaintButton(ByVal g As System.Drawing.Graphics)

        ' None paints no sample at all.
        If mintLineStyle = enumLineStyle.None Then Exit Sub

        Dim objPen As New Pen(Color.Black)

        ' Styles not listed keep the pen's default solid dash style.
        Select Case mintLineStyle

            Case enumLineStyle.Solid
                objPen.DashStyle = Drawing2D.DashStyle.Solid
            Case enumLineStyle.Dash
                objPen.DashStyle = Drawing2D.DashStyle.Dash
            Case enumLineStyle.Dot
                objPen.DashStyle = Drawing2D.DashStyle.Dot
            Case enumLineStyle.DashDot
                objPen.DashStyle = Drawing2D.DashStyle.DashDot
            Case enumLineStyle.DashDotDot
                objPen.DashStyle = Drawing2D.DashStyle.DashDotDot
        End Select

        objPen.Width = 3
        ' Draws a 20-pixel line from x 2 to 22, centred by subtracting half the pen width; e.g.
        ' Height 24 gives 12 - 1.5 = 10.5, which CInt rounds to 10.
        g.DrawLine(objPen, 2, CInt(Me.Height / 2 - objPen.Width / 2), 22, CInt(Me.Height / 2 - objPen.Width / 2))
        objPen.Dispose()
    End Sub

    Friend Overrides Sub InitOpenWindow()
        ' Highlights the stored style so the opened list shows the current value.
        mfrmLineStyleWindow.SelectLineStyle(mintLineStyle)
    End Sub

    Private Sub mfrmLineWindow_LineWidthSelected(ByVal sender As Object, ByVal e As clsLineStyleEventArgs) Handles mfrmLineStyleWindow.LineStyleSelected
        ' Stored before raising, so handlers reading LineStyle see the new value.
        mintLineStyle = e.LineStyle
        Invalidate()
        RaiseEvent LineStyleSelected(Me, e)
    End Sub

    Private Sub mfrmLineWindow_MouseOverLineWidth(ByVal sender As Object, ByVal e As clsLineStyleEventArgs) Handles mfrmLineStyleWindow.MouseOverLineStyle
        ' Repaints but leaves mintLineStyle unchanged; the hovered style is only passed on in the
        ' event.
        Invalidate()
        RaiseEvent MouseOverLineStyle(Me, e)
    End Sub
#End Region

End Class
