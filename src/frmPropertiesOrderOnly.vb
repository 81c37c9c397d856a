''' <summary>
''' Offers only drawing-order controls for one canvas element. Init stores the element and
''' translates the form's text; the bring-to-front and send-to-back buttons pass that stored element
''' to the canvas, so Init must run before either button is used. Each resize snaps the form back to
''' 56 by 44.
''' </summary>
Public Class frmPropertiesOrderOnly
    Inherits RallaLin.frmPropertiesBase


    Private mobjElement As clsElement


    Public Sub New(ByVal objCanvas As uctlCanvas)
        MyBase.New(objCanvas)
        Me.InitializeComponent()
    End Sub

    Public Sub Init(ByVal objElement As clsElement)

        Try

            Me.mobjElement = objElement

            ' Translate
            clsNLS.NLS.Translate(Me)

        Catch ex As Exception

            clsGEH.ErrorHandler(ex, Me)

        End Try

    End Sub

    Private Sub cmdBringToFront_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdBringToFront.Click

        Try

            Canvas.BringToFront(mobjElement)

        Catch ex As Exception

            clsGEH.ErrorHandler(ex, Me)

        End Try

    End Sub

    Private Sub cmdSentToBack_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSentToBack.Click

        Try

            Canvas.SendToBack(mobjElement)

        Catch ex As Exception

            clsGEH.ErrorHandler(ex, Me)

        End Try

    End Sub

    ''' <summary>
    ''' Resetting Size here keeps the form at one fixed size whatever size is requested.
    ''' </summary>
    Private Sub frmPropertiesOrderOnly_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        Try

            ' Size
            Me.Size = New Size(56, 44)

        Catch ex As Exception

            clsGEH.ErrorHandler(ex, Me)

        End Try

    End Sub

End Class
