' Shows a borderless drop-down panel that opens at the screen position of its owning drop-down
' button. Its region is cut to an L shape: a 34x22 tab over the button plus the body below row 22.
' The paint handler redraws the button's arrow and lets the button paint its face onto that tab. A
' click on the tab or losing activation hides the panel and gives focus back to the button, unless
' SuspendHide is set.
Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms

Partial Public Class frmDropDownWindow

#Region " Private "
    Private muctlDropDownButton As uctlDropDownButton
    Private mblnSuspendHide As Boolean

#End Region

#Region " Public "
    Sub New()
        Me.New(Nothing)
    End Sub

    ''' <summary>
    ''' The button supplies the panel's screen position, its owner form and the painting of its
    ''' face.
    ''' </summary>
    Sub New(ByVal uctlDropDownButton As uctlDropDownButton)
        MyBase.New()
        InitializeComponent()
        Me.muctlDropDownButton = uctlDropDownButton
    End Sub

    ReadOnly Property DropDownButton() As uctlDropDownButton
        Get
            Return muctlDropDownButton
        End Get
    End Property

    ''' <summary>
    ''' While True, clicks on the tab and deactivation leave the panel open.
    ''' </summary>
    Property SuspendHide() As Boolean
        Get
            Return mblnSuspendHide
        End Get
        Set(ByVal value As Boolean)
            mblnSuspendHide = value
        End Set
    End Property


    ''' <summary>
    ''' Point (0,0) of the button converted to screen coordinates puts the panel's tab exactly over
    ''' the button.
    ''' </summary>
    Overloads Sub Show()
        Me.Location = muctlDropDownButton.PointToScreen(New Point(0, 0))
        Me.Owner = muctlDropDownButton.ParentForm
        MyBase.Show()
    End Sub

    ''' <summary>
    ''' The Xor removes the strip right of the tab above row 22. For a 200x150 form, columns 34 to
    ''' 199 of rows 0 to 21 are cut away.
    ''' </summary>
    Private Sub InitBorder()
        Dim myRectangleRegion As New Region(New Rectangle(0, 0, Me.Width, Me.Height))
        myRectangleRegion.Xor(New Rectangle(34, 0, Me.Width - 34, 22))
        Me.Region = myRectangleRegion
        Me.Invalidate()
    End Sub

    Private Sub frmDropDownWindow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click
        ' MousePosition is in screen coordinates, so it is converted to client coordinates before
        ' testing against the tab's 34x22 area.
        If (New Rectangle(0, 0, 34, 22)).Contains(Me.PointToClient(New Point(MousePosition.X, MousePosition.Y))) Then
            HideMe()
        End If
    End Sub

    Private Sub frmButtonWindow_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Width-1 and Height-1 keep the right and bottom edges of the outline inside the client
        ' area.
        e.Graphics.DrawRectangle(Pens.Black, New Rectangle(0, 0, Me.Width - 1, Me.Height - 1))
        e.Graphics.DrawLine(Pens.Black, 33, 0, 33, 22)
        e.Graphics.DrawLine(Pens.Black, 33, 22, Me.Width, 22)

        ' Same arrow as on the button: rows of 5, 3 and 1 pixels at rows 10 to 12 make a small
        ' downward triangle.
        Dim x As Integer = 26
        Dim y As Integer = 10
        e.Graphics.DrawLine(Pens.Black, x, y, x + 4, y)
        e.Graphics.DrawLine(Pens.Black, x + 1, y + 1, x + 3, y + 1)
        e.Graphics.DrawLine(Pens.Black, x + 2, y + 2, x + 2, y + 1)


        If Not IsNothing(muctlDropDownButton) Then
            muctlDropDownButton.OnPaintButton(e.Graphics)
        End If


    End Sub
    ''' <summary>
    ''' The region depends on Width and Height, so it is rebuilt on every resize.
    ''' </summary>
    Private Sub frmButtonWindow_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        InitBorder()
    End Sub

    Private Sub frmButtonWindow_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitBorder()
    End Sub

    Private Sub frmDropDownWindow_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        HideMe()
    End Sub

    Private Sub HideMe()
        If (Not mblnSuspendHide) Then
            ' Focus goes back to the button before hiding.
            DropDownButton.Focus()
            Me.Hide()
        End If
    End Sub


#End Region

End Class
