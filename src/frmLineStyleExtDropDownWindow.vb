' Collects the line-style buttons placed on this drop-down window and republishes their clicks and
' hovers as LineStyleSelected and MouseOverLineStyle. A click goes through SelectLineStyle, which
' flags the matching buttons as selected, raises LineStyleSelected, repaints and hides the window.
' Entering a button raises MouseOverLineStyle as a preview. Leaving a button raises
' LineStyleSelected with the owning drop-down button's stored style, so the preview is undone.
Imports System.Windows.Forms
Public Class frmLineStyleExtDropDownWindow
    Inherits frmDropDownWindow

    Dim mobjLineStylesList As ArrayList

    Public Event LineStyleSelected(ByVal sender As Object, ByVal e As clsLineStyleEventArgs)
    Public Event MouseOverLineStyle(ByVal sender As Object, ByVal e As clsLineStyleEventArgs)


    Public Sub New(ByVal uctlDropDownButton As uctlDropDownButton)
        MyBase.New(uctlDropDownButton)
        InitializeComponent()
        mobjLineStylesList = New ArrayList
        ' Me.Controls holds only direct children, so line-style buttons placed inside a panel or
        ' other container get no handlers.
        For Each ctlButton As Control In Me.Controls
            If TypeOf ctlButton Is uctlLineStyleButton Then
                mobjLineStylesList.Add(ctlButton)
                AddHandler ctlButton.Click, AddressOf LineStyle_Click
                AddHandler ctlButton.MouseEnter, AddressOf LineStyle_MouseEnter
                AddHandler ctlButton.MouseLeave, AddressOf LineStyle_MouseLeave
            End If
        Next

    End Sub

    Private Sub LineStyle_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SelectLineStyle(CType(sender, uctlLineStyleButton).LineStyle)
    End Sub

    Private Sub LineStyle_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent MouseOverLineStyle(Me, New clsLineStyleEventArgs(CType(sender, uctlLineStyleButton).LineStyle))
    End Sub

    Private Sub LineStyle_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The owning button must be a uctlLineStyleExtDropDownButton, or this cast throws on every
        ' mouse leave.
        RaiseEvent LineStyleSelected(Me, New clsLineStyleEventArgs(CType(DropDownButton, uctlLineStyleExtDropDownButton).LineStyle))
    End Sub

    Public Sub SelectLineStyle(ByVal intLineStyle As enumLineStyle)
        For Each objLineStyleButton As uctlLineStyleButton In mobjLineStylesList
            ' Assigns the comparison result, so every non-matching button is explicitly
            ' deselected, not just the new one selected.
            objLineStyleButton.Selected = objLineStyleButton.LineStyle = intLineStyle
        Next

        RaiseEvent LineStyleSelected(Me, New clsLineStyleEventArgs(intLineStyle))

        ' Repaints so the changed Selected flags show before the window hides.
        Me.Invalidate()
        Me.Hide()
    End Sub


End Class
