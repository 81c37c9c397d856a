''' <summary>
''' Drop-down button that stores a line width and draws it as a black bar 18 pixels wide and as tall
''' as the width, centred vertically. For example, with Height 24 and width 4, the bar's top is
''' CInt(12 - 2) = 10. The constructor creates a frmLineDropDownWindow bound to this button and
''' gives it to the base class as its drop-down window. InitOpenWindow passes the current width to
''' that window. A selection from the window stores the width, repaints the button and re-raises the
''' event with this button as sender. Hover events only repaint the button and are forwarded.
''' </summary>
Public Class uctlLineDropDownButton
    Inherits uctlDropDownButton
    Private mintLineWidth As Integer
    Private WithEvents mfrmLineWindow As frmLineDropDownWindow
    Public Event LineWidthSelected(ByVal sender As Object, ByVal e As clsLineWidthEventArgs)
    Public Event MouseOverLineWidth(ByVal sender As Object, ByVal e As clsLineWidthEventArgs)
    Public Sub New()
        MyBase.new()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        mfrmLineWindow = New frmLineDropDownWindow(Me)
        MyBase.DropDownWindow = mfrmLineWindow
    End Sub
    Public Property LineWidth() As Integer
        Get
            Return mintLineWidth
        End Get
        Set(ByVal Value As Integer)
            mintLineWidth = Value
            Me.Invalidate()
        End Set
    End Property

    Friend Overrides Sub OnPaintButton(ByVal g As System.Drawing.Graphics)
        g.FillRectangle(Brushes.Black, 3, CInt(Me.Height / 2 - mintLineWidth / 2), 18, mintLineWidth)
    End Sub

    Friend Overrides Sub InitOpenWindow()
        mfrmLineWindow.SelectLineWidth(mintLineWidth)
    End Sub

    Private Sub mfrmLineWindow_LineWidthSelected(ByVal sender As Object, ByVal e As clsLineWidthEventArgs) Handles mfrmLineWindow.LineWidthSelected
        mintLineWidth = e.LineWidth
        Me.Invalidate()
        RaiseEvent LineWidthSelected(Me, e)
    End Sub

    Private Sub mfrmLineWindow_MouseOverLineWidth(ByVal sender As Object, ByVal e As clsLineWidthEventArgs) Handles mfrmLineWindow.MouseOverLineWidth
        Me.Invalidate()
        RaiseEvent MouseOverLineWidth(Me, e)
    End Sub
End Class
