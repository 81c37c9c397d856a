' Edits one shape's color, line width and line style, and moves the shape up or down in the
' canvas's stacking order. Init must run first, because it stores the shape that every handler
' writes to and loads the shape's current values into the three pickers. Each picker writes its
' value straight onto the shape, both when a value is picked and when the mouse moves over one, so
' the shape shows the change at once. Opening any picker's drop-down sets SuspendHide, and closing
' it clears the flag. Each handler passes any exception to clsGEH.ErrorHandler together with this
' form.
Option Explicit On
Option Strict On

Public Class frmPropertiesShape
    Inherits frmPropertiesBase

#Region "Members"

    ''' <summary>
    ''' The shape being edited. Only Init assigns it, and every handler below reads it, so they rely
    ''' on Init having run.
    ''' </summary>
    Private mobjShape As clsShape
#End Region

#Region "Constructor"

    ''' <summary>
    ''' The canvas goes to the base form, which exposes it as Canvas for the bring-to-front and
    ''' send-to-back commands.
    ''' </summary>
    Public Sub New(ByVal objCanvas As uctlCanvas)
        MyBase.New(objCanvas)
        Me.InitializeComponent()
    End Sub

#End Region

#Region "Form"

    Public Sub Init(ByVal objShape As clsShape, ByVal strTitle As String)
        Try
            Me.mobjShape = objShape

            Me.Text = strTitle
            ' The pickers start on the shape's current values, so an unchanged picker shows what
            ' the shape already has.
            Me.cmdColor.Color = Me.mobjShape.Color
            Me.cmdLineWidth.LineWidth = Me.mobjShape.LineWidth
            Me.cmdLineStyle.LineStyle = Me.mobjShape.LineStyle

            ' Translation runs after the title and the picker values are set, as the last step of
            ' Init.
            clsNLS.NLS.Translate(Me)
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdBringToFront_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBringToFront.Click
        Try
            ' Only the shape's place in the canvas drawing order changes here, not its color,
            ' width or style.
            MyBase.Canvas.BringToFront(Me.mobjShape)
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdSentToBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSentToBack.Click
        Try
            MyBase.Canvas.SendToBack(Me.mobjShape)
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub
#End Region

#Region "Color"

    Private Sub cmdColor_ColorSelected(ByVal sender As System.Object, ByVal e As clsColorEventArgs) Handles cmdColor.ColorSelected
        Try
            Me.mobjShape.Color = e.Color
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Hovering writes the color onto the shape itself, not onto a copy. The shape keeps the last
    ''' color written here until a later selection or hover writes another.
    ''' </summary>
    Private Sub cmdColor_MouseOverColor(ByVal sender As System.Object, ByVal e As clsColorEventArgs) Handles cmdColor.MouseOverColor
        Try
            Me.mobjShape.Color = e.Color
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdColor_DropDownWindowClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdColor.DropDownWindowClosed
        Try
            ' Clearing the flag pairs with the set in the Open handler, so the flag is true only
            ' while this drop-down is open.
            Me.SuspendHide = False
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdColor_DropDownWindowOpen(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdColor.DropDownWindowOpen
        Try
            ' Setting SuspendHide while the drop-down is open hands this state to the base form,
            ' which reads the flag.
            Me.SuspendHide = True
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region "Line Width"

    Private Sub cmdLineWidth_LineWidthSelected(ByVal sender As System.Object, ByVal e As clsLineWidthEventArgs) Handles cmdLineWidth.LineWidthSelected
        Try
            Me.mobjShape.LineWidth = e.LineWidth
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdLineWidth_MouseOverLineWidth(ByVal sender As System.Object, ByVal e As clsLineWidthEventArgs) Handles cmdLineWidth.MouseOverLineWidth
        Try
            ' Like the color hover, this applies the hovered width to the shape at once as a live
            ' preview.
            Me.mobjShape.LineWidth = e.LineWidth
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdLineWidth_DropDownWindowClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLineWidth.DropDownWindowClosed
        Try
            Me.SuspendHide = False
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdLineWidth_DropDownWindowOpen(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLineWidth.DropDownWindowOpen
        Try
            ' Set again here so the line-width drop-down follows the same open and close pairing
            ' as the color drop-down.
            Me.SuspendHide = True
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region

#Region "Line Style"

    Private Sub cmdLineStyle_LineStyleSelected(ByVal sender As System.Object, ByVal e As clsLineStyleEventArgs) Handles cmdLineStyle.LineStyleSelected
        Try
            Me.mobjShape.LineStyle = e.LineStyle
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdLineStyle_MouseOverLineStyle(ByVal sender As System.Object, ByVal e As clsLineStyleEventArgs) Handles cmdLineStyle.MouseOverLineStyle
        Try
            ' The hovered line style goes straight onto the shape. It stays until a selection or
            ' another hover replaces it.
            Me.mobjShape.LineStyle = e.LineStyle
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdLineStyle_DropDownWindowClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLineStyle.DropDownWindowClosed
        Try
            Me.SuspendHide = False
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdLineStyle_DropDownWindowOpen(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLineStyle.DropDownWindowOpen
        Try
            ' The line-style drop-down marks its open state the same way as the other two pickers.
            Me.SuspendHide = True
        Catch ex As Exception
            Call clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

#End Region


End Class
