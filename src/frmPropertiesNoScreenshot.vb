''' <summary>
''' Property pop-up that edits the background colour of one Windows Forms control. Init binds the
''' control and loads its BackColor into cmdColor, and the colour picker's events write back to that
''' control. Every handler sends exceptions to clsGEH.ErrorHandler with this form as context.
''' </summary>
Public Class frmPropertiesNoScreenshot

    Inherits RallaLin.frmPropertiesBase

#Region "Private Members"
    ''' <summary>
    ''' Control whose BackColor is edited. It is Nothing until Init runs, so colour events that
    ''' arrive earlier fail into the error handler.
    ''' </summary>
    Private mobjControl As System.Windows.Forms.Control
#End Region

    Public Sub New(ByVal objCanvas As uctlCanvas)
        MyBase.New(objCanvas)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Sub Init(ByVal objControl As System.Windows.Forms.Control)
        Try

            mobjControl = objControl
            cmdColor.Color = mobjControl.BackColor

            clsNLS.NLS.Translate(Me)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdColor_ColorSelected(ByVal sender As Object, ByVal e As RallaLin.clsColorEventArgs) Handles cmdColor.ColorSelected
        Try
            mobjControl.BackColor = e.Color
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdColor_MouseOverColor(ByVal sender As Object, ByVal e As clsColorEventArgs) Handles cmdColor.MouseOverColor
        Try
            ' Hovering applies the colour immediately as a preview, and ColorSelected later sets
            ' the chosen value on the same property.
            mobjControl.BackColor = e.Color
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
            ' SuspendHide stays True only while the colour drop-down is open, since
            ' DropDownWindowClosed resets it.
            SuspendHide = True
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmPropertiesOrderOnly_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Try
            ' Holds this form at 42 by 44 pixels on every resize, narrower than the 120-pixel
            ' image form.
            Me.Size = New System.Drawing.Size(42, 44)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

End Class
