''' <summary>
''' Drop-down window offering color swatches, a custom-color dialog and a screen eyedropper, all of
''' which end in SelectColor. SelectColor marks the matching swatch, raises ColorSelected and can
''' hide the window. Hovering a swatch raises MouseOverColor as a preview. The swatch list is filled
''' once from the window's direct child controls. The eyedropper runs only while a flag set on
''' mouse-down of the picker button is set.
''' </summary>
Public Class frmColorDropDownWindow
    Inherits RallaLin.frmDropDownWindow

#Region "Fields"
    Private mobjColorList As ArrayList
    Private mblnPickColor As Boolean
#End Region

#Region "Events"
    Event ColorSelected(ByVal sender As Object, ByVal e As clsColorEventArgs)
    Event MouseOverColor(ByVal sender As Object, ByVal e As clsColorEventArgs)
#End Region

#Region "Constructors"
    Public Sub New(ByVal uctlColorDropDownButton As uctlColorDropDownButton)
        MyBase.New(uctlColorDropDownButton)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' This must run after InitializeComponent so the swatches exist, and each swatch's
        ' handlers assume the sender is a uctlColorButton.
        Me.mobjColorList = New ArrayList
        For Each objControl As Control In Me.Controls
            If TypeOf objControl Is uctlColorButton Then
                Me.mobjColorList.Add(objControl)
                AddHandler objControl.Click, AddressOf Color_Click
                AddHandler objControl.MouseEnter, AddressOf Color_MouseEnter
                AddHandler objControl.MouseLeave, AddressOf Color_MouseLeave
            End If
        Next
    End Sub
#End Region

    Private Sub frmColorDropDownWindow_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        clsNLS.NLS.Translate(Me)
    End Sub

#Region "Methods"
    Private Sub Color_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.SelectColor(CType(sender, uctlColorButton).Color, True)
    End Sub

    Private Sub Color_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent MouseOverColor(Me, New clsColorEventArgs(CType(sender, uctlColorButton).Color))
    End Sub

    Private Sub Color_MouseLeave(ByVal sender As Object, ByVal e As EventArgs)
        ' Leaving a swatch ends the hover preview by reporting the drop-down button's current
        ' color rather than a new choice.
        RaiseEvent ColorSelected(Me, New clsColorEventArgs(CType(Me.DropDownButton, uctlColorDropDownButton).Color))
    End Sub

    Public Sub SelectColor(ByVal objColor As Color, ByVal blnHide As Boolean)
        Dim objColorButton As uctlColorButton
        ' Every swatch's Selected flag is reassigned, which clears the previous mark, and a color
        ' matching no swatch leaves none marked.
        For Each objColorButton In Me.mobjColorList
            ' Compare ARGB values, since Color.Equals also compares named identity and
            ' FromArgb(255, 0, 0) would not match the Red swatch.
            objColorButton.Selected = (objColorButton.Color.ToArgb() = objColor.ToArgb())
        Next

        RaiseEvent ColorSelected(Me, New clsColorEventArgs(objColor))

        Me.Invalidate()

        If blnHide Then
            Me.Hide()
        End If
    End Sub
#End Region

    Private Sub uctlSpecialColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles uctlSpecialColor.Click
        ' SuspendHide stays set while the modal dialog is open and is cleared only after the
        ' explicit Hide.
        Me.SuspendHide = True
        Me.ColorDialog1.Color = CType(Me.DropDownButton, uctlColorDropDownButton).Color
        If Me.ColorDialog1.ShowDialog(Me) = DialogResult.OK Then
            Me.SelectColor(Me.ColorDialog1.Color, True)
        End If
        Me.Hide()
        Me.SuspendHide = False
    End Sub

    Private Sub cmdColorPicker_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmdColorPicker.MouseDown
        Me.mblnPickColor = True
        Me.cmdColorPicker.Cursor = Cursors.Cross
    End Sub

    Private Sub cmdColorPicker_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmdColorPicker.MouseUp
        Me.mblnPickColor = False
        Me.cmdColorPicker.Cursor = Cursors.Default
    End Sub

    Private Sub cmdColorPicker_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmdColorPicker.MouseMove
        If Me.mblnPickColor Then
            Dim objMousePosition As Point = Control.MousePosition
            Dim rec As New Rectangle(0, 0, Me.cmdColorPicker.Width, Me.cmdColorPicker.Height)
            ' Sampling starts only once the pointer leaves the picker button, and False keeps the
            ' window open while dragging. For example, with a 24x24 button, the client point (30,
            ' 5) lies outside, so the screen pixel under the cursor is taken.
            If Not rec.Contains(Me.cmdColorPicker.PointToClient(objMousePosition)) Then
                Me.SelectColor(clsScreenCapture.GetScreenPixelColor(objMousePosition), False)
            End If
        End If
    End Sub

End Class
