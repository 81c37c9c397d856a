''' <summary>
''' A drop-down window that lets the user pick a line width from the uctlLineButton children its
''' designer creates. The constructor wires each button's click and hover events. Hovering reports a
''' preview width, and leaving a button reports the owning button's width again. A click marks the
''' matching button as selected, raises LineWidthSelected, and hides the window.
''' </summary>
Public Class frmLineDropDownWindow
    Inherits frmDropDownWindow

    Private mobjLinesList As ArrayList

    Public Event LineWidthSelected(ByVal sender As Object, ByVal e As clsLineWidthEventArgs)
    Public Event MouseOverLineWidth(ByVal sender As Object, ByVal e As clsLineWidthEventArgs)

    Public Sub New(ByVal uctlDropDownButton As uctlDropDownButton)
        MyBase.New(uctlDropDownButton)
        InitializeComponent()
        ' Only direct children are scanned, so any line button nested inside a panel would get no
        ' handlers.
        mobjLinesList = New ArrayList
        For Each objControl As Control In Me.Controls
            If TypeOf objControl Is uctlLineButton Then
                mobjLinesList.Add(objControl)
                AddHandler objControl.Click, AddressOf Line_Click
                AddHandler objControl.MouseEnter, AddressOf Line_MouseEnter
                AddHandler objControl.MouseLeave, AddressOf Line_MouseLeave
            End If
        Next
    End Sub

    Private Sub Line_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SelectLineWidth(CType(sender, uctlLineButton).LineWidth)
    End Sub

    Private Sub Line_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent MouseOverLineWidth(Me, New clsLineWidthEventArgs(CType(sender, uctlLineButton).LineWidth))
    End Sub

    Private Sub Line_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This reports the width currently held by the owning uctlLineDropDownButton, not the
        ' width of the button being left.
        RaiseEvent LineWidthSelected(Me, New clsLineWidthEventArgs(CType(Me.DropDownButton, uctlLineDropDownButton).LineWidth))
    End Sub

    Public Sub SelectLineWidth(ByVal intLineWidth As Integer)
        For Each objButton As uctlLineButton In mobjLinesList
            ' Every button with an equal width is marked selected, and all the others are cleared.
            ' If no width matches, none stays selected.
            objButton.Selected = (objButton.LineWidth = intLineWidth)
        Next
        RaiseEvent LineWidthSelected(Me, New clsLineWidthEventArgs(intLineWidth))
        ' This repaints the window before it is hidden.
        Me.Invalidate()
        Me.Hide()
    End Sub

End Class
