''' <summary>
''' Properties panel that edits one highlight object on a canvas. Init must run first: it stores the
''' highlight, loads its color into the color button and translates the form's text. Choosing a
''' color and hovering over one both write straight to the highlight, so hovering shows a live
''' preview. The front and back buttons pass the highlight to the canvas's z-order calls. Opening
''' and closing the color drop-down set and clear the base form's SuspendHide flag.
''' </summary>
Public Class frmPropertiesHighlight

    Inherits RallaLin.frmPropertiesBase

    'objects
    Private mobjHighlight As clsHighlight

    ''' <summary>
    ''' The canvas goes to the base form, which provides the Canvas property used by the z-order
    ''' handlers.
    ''' </summary>
    Sub New(ByVal objCanvas As uctlCanvas)

        MyBase.New(objCanvas)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub Init(ByVal objHighlight As clsHighlight)

        Try


            'copy the objects to the module
            mobjHighlight = objHighlight

            ' A Nothing highlight fails here, and the error goes to clsGEH.ErrorHandler instead of
            ' reaching the caller.
            cmdColor.Color = mobjHighlight.Color

            'translate
            clsNLS.NLS.Translate(Me)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

    Private Sub cmdBringToFront_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBringToFront.Click

        Try

            Canvas.BringToFront(mobjHighlight)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

    Private Sub cmdSentToBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSentToBack.Click

        Try

            Canvas.SendToBack(mobjHighlight)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub


    Private Sub cmdColor_ColorSelected(ByVal sender As Object, ByVal e As clsColorEventArgs) Handles cmdColor.ColorSelected

        Try

            mobjHighlight.Color = e.Color

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

    Private Sub cmdColor_MouseOverColor(ByVal sender As Object, ByVal e As clsColorEventArgs) Handles cmdColor.MouseOverColor

        Try

            ' Nothing is kept to restore, so a hovered color stays if the picker closes without a
            ' selection.
            mobjHighlight.Color = e.Color

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub


    Private Sub cmdColor_DropDownWindowClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdColor.DropDownWindowClosed

        Try

            SuspendHide = False

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

    Private Sub cmdColor_DropDownWindowOpen(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdColor.DropDownWindowOpen

        Try

            ' Set on open and cleared on close, so the flag stays on only while the drop-down is
            ' showing.
            SuspendHide = True

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub


    Private Sub frmPropertiesHighlight_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        Try

            ' Any resize snaps the form back to 95 by 44. Setting the same size again leaves the
            ' bounds unchanged, so the handler does not loop.
            Me.Size = New Size(95, 44)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try

    End Sub

End Class
