''' <summary>
''' Property pop-up for one clsImage on the canvas. Init binds the image and loads its border style
''' into cmdBorderStyle. After that, the buttons write changes straight back to that image, reset
''' its size, or ask the canvas to change its stacking order. Every handler passes exceptions to
''' clsGEH.ErrorHandler with this form as context, so a failure is reported instead of propagating.
''' </summary>
Public Class frmPropertiesImage

    Inherits RallaLin.frmPropertiesBase

#Region "Private Members"
    ''' <summary>
    ''' Image this form edits. It stays Nothing until Init runs, so the border, order and reset
    ''' handlers depend on Init being called first; without it their exceptions go to the error
    ''' handler.
    ''' </summary>
    Private mobjImage As clsImage
#End Region

    Public Sub New(ByVal objCanvas As RallaLin.uctlCanvas)
        MyBase.New(objCanvas)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Sub Init(ByVal objImage As clsImage)
        Try

            mobjImage = objImage
            ' The picker is loaded before the form's text is translated, so it opens showing the
            ' image's current border.
            cmdBorderStyle.LineStyle = mobjImage.BorderStyle

            clsNLS.NLS.Translate(Me)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdBorderStyle_LineStyleSelected(ByVal sender As Object, ByVal e As RallaLin.clsLineStyleEventArgs) Handles cmdBorderStyle.LineStyleSelected
        Try
            mobjImage.BorderStyle = e.LineStyle
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdBorderStyle_MouseOverLineStyle(ByVal sender As Object, ByVal e As RallaLin.clsLineStyleEventArgs) Handles cmdBorderStyle.MouseOverLineStyle
        Try
            ' Writes the hovered style to the image at once as a live preview. LineStyleSelected
            ' then writes the chosen style to the same property.
            mobjImage.BorderStyle = e.LineStyle
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdBorderStyle_DropDownWindowClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderStyle.DropDownWindowClosed
        Try
            SuspendHide = False
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdBorderStyle_DropDownWindowOpen(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderStyle.DropDownWindowOpen
        Try
            ' SuspendHide is set only between this event and DropDownWindowClosed, which clears it
            ' again.
            SuspendHide = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub


    Private Sub cmdBringToFront_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBringToFront.Click
        Try
            ' The canvas passed to the base constructor performs the reordering of the bound
            ' image.
            Me.Canvas.BringToFront(mobjImage)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdSentToBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSentToBack.Click
        Try
            Me.Canvas.SendToBack(mobjImage)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmPropertiesOrderOnly_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Try
            ' Holds the form at 120 by 44 pixels whatever size is requested.
            Me.Size = New System.Drawing.Size(120, 44)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdResetSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResetSize.Click
        Try
            mobjImage.ResetSize()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub
End Class
