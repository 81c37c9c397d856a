''' <summary>
''' A drop-down button that shows the current colour and opens a frmColorDropDownWindow to change
''' it. The window's selection updates the stored colour, repaints the button, and is raised again
''' as ColorSelected. Hover events from the window are passed on as MouseOverColor, with this button
''' as the sender.
''' </summary>
Public Class uctlColorDropDownButton
    Inherits uctlDropDownButton

    Private mobjColor As Color
    Public Property Color() As Color
        Get
            Return mobjColor
        End Get
        Set(ByVal Value As Color)
            mobjColor = Value
            Me.Invalidate()
        End Set
    End Property

    Private WithEvents mfrmColorWindow As frmColorDropDownWindow

    Public Event ColorSelected(ByVal sender As Object, ByVal e As clsColorEventArgs)
    Public Event MouseOverColor(ByVal sender As Object, ByVal e As clsColorEventArgs)

    Sub New()
        MyBase.New()
        InitializeComponent()
        mfrmColorWindow = New frmColorDropDownWindow(Me)
        ' The base class must receive the window so it can open it. It later calls InitOpenWindow.
        Me.DropDownWindow = mfrmColorWindow
    End Sub

    Friend Overrides Sub OnPaintButton(ByVal g As System.Drawing.Graphics)
        Using objBrush As New System.Drawing.SolidBrush(mobjColor)
            g.FillRectangle(objBrush, 3, 3, 16, 15)
            g.DrawRectangle(Pens.Black, 3, 3, 16, 15)
        End Using
    End Sub

    Friend Overrides Sub InitOpenWindow()
        ' This highlights the current colour in the window before the window is shown.
        mfrmColorWindow.SelectColor(mobjColor, True)
    End Sub

    Private Sub mfrmColorWindow_ColorSelected(ByVal sender As Object, ByVal e As clsColorEventArgs) Handles mfrmColorWindow.ColorSelected
        ' The colour is stored and the button repainted before listeners run, so any handler that
        ' reads Color sees the new value.
        mobjColor = e.Color
        Me.Invalidate()
        RaiseEvent ColorSelected(Me, e)
    End Sub

    Private Sub mfrmColorWindow_MouseOverColor(ByVal sender As Object, ByVal e As clsColorEventArgs) Handles mfrmColorWindow.MouseOverColor
        RaiseEvent MouseOverColor(Me, e)
    End Sub

End Class
