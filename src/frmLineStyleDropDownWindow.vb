''' <summary>
''' Presents a drop-down window of line-style buttons and reports choices to its owning drop-down
''' button. After InitializeComponent, the constructor collects each uctlLineStyleButton among the
''' form's direct controls and wires their Click, MouseEnter and MouseLeave events. A click goes
''' through SelectLineStyle, which marks every button whose style matches as selected and clears the
''' rest, raises LineStyleSelected, repaints and hides the window. Hovering raises
''' MouseOverLineStyle with the hovered style. Leaving a button raises LineStyleSelected with the
''' owning button's current style, so that style is restored. The owning button must be a
''' uctlLineStyleDropDownButton, or that cast fails.
''' </summary>
Public Class frmLineStyleDropDownWindow
    Inherits RallaLin.frmDropDownWindow
    Private mobjLineStylesList As ArrayList
    Public Event LineStyleSelected(ByVal sender As Object, ByVal e As clsLineStyleEventArgs)
    Public Event MouseOverLineStyle(ByVal sender As Object, ByVal e As clsLineStyleEventArgs)
    Public Sub New(ByVal uctlDropDownButton As uctlDropDownButton)
        MyBase.New(uctlDropDownButton)
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        mobjLineStylesList = New ArrayList

        For Each objControl As Control In Me.Controls
            If TypeOf objControl Is uctlLineStyleButton Then
                mobjLineStylesList.Add(objControl)
                AddHandler objControl.Click, AddressOf LineStyle_Click
                AddHandler objControl.MouseEnter, AddressOf LineStyle_MouseEnter
                AddHandler objControl.MouseLeave, AddressOf LineStyle_MouseLeave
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
        RaiseEvent LineStyleSelected(Me, New clsLineStyleEventArgs(CType(DropDownButton, uctlLineStyleDropDownButton).LineStyle))
    End Sub

    Public Sub SelectLineStyle(ByVal intLineStyle As enumLineStyle)
        For Each objLineStyleButton As uctlLineStyleButton In mobjLineStylesList
            objLineStyleButton.Selected = objLineStyleButton.LineStyle = intLineStyle
        Next
        RaiseEvent LineStyleSelected(Me, New clsLineStyleEventArgs(intLineStyle))
        Me.Invalidate()
        Me.Hide()
    End Sub

End Class
