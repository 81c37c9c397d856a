''' <summary>
''' Hosts a floating panel, owned by another form, that fades in when shown and fades out when
''' dismissed or when it loses focus; it also exposes the canvas passed to its constructor. Show and
''' Hide set a direction flag and start tmrOpacityTimer, whose ticks step Opacity by 0.15 until it
''' reaches 1 or 0, and the window is hidden only at 0. Activated and Deactivate track focus and
''' call CheckHide, so an inactive panel hides itself unless SuspendHide is set. Close requests are
''' cancelled unless ForceClose, an end-of-session message or the owner's closing allows them, and
''' the title label serves as a drag handle.
''' </summary>
Public Class frmPropertiesBase

#Region "Members"
    Private mobjCanvas As uctlCanvas
    ''' <summary>
    ''' True while this form holds focus; the opacity timer fades out whenever it is False.
    ''' </summary>
    Private mblnWindowActive As Boolean
    ''' <summary>
    ''' When True, CheckHide leaves the form visible even after it loses focus.
    ''' </summary>
    Private mblnSuspendHide As Boolean
    ''' <summary>
    ''' Set between a press and a release on lblTitle; only then does MouseMove drag the form.
    ''' </summary>
    Private mblnTitleMouseDown As Boolean
    ''' <summary>
    ''' Cursor position inside lblTitle at the press, subtracted from the screen cursor while
    ''' dragging.
    ''' </summary>
    Private mobjTitleMousePosOffset As Point
    ''' <summary>
    ''' Direction for the opacity timer: True fades out and then hides, False fades in.
    ''' </summary>
    Private mblnHide As Boolean
    ''' <summary>
    ''' Once True, FormClosing lets the close go through instead of cancelling it.
    ''' </summary>
    Private mblnShutdown As Boolean
#End Region

#Region "Properties"
    Public ReadOnly Property Canvas() As uctlCanvas
        Get
            Return mobjCanvas
        End Get
    End Property

    Public Property SuspendHide() As Boolean
        Get
            Return mblnSuspendHide
        End Get
        Set(ByVal Value As Boolean)
            mblnSuspendHide = Value
            ' Re-evaluated at once, so clearing the flag while the form is inactive starts the
            ' fade-out immediately.
            CheckHide()
        End Set
    End Property
#End Region

#Region "Constructor"
    Public Sub New()
        MyClass.New(Nothing)
    End Sub
    Public Sub New(ByVal objCanvas As uctlCanvas)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        mobjCanvas = objCanvas
    End Sub
#End Region

#Region "Form Events"
    Private Sub frmProperties_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' A user close with neither flag set is refused, so the instance is kept alive and can
            ' be shown again through Show and Hide.
            e.Cancel = Not mblnShutdown AndAlso e.CloseReason <> System.Windows.Forms.CloseReason.FormOwnerClosing
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Try
            Const WM_QUERYENDSESSION As Integer = &H11

            Select Case m.Msg
                Case WM_QUERYENDSESSION
                    ' Records that the session is ending so the close that follows is not
                    ' cancelled.
                    mblnShutdown = True
            End Select

            MyBase.WndProc(m)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Public Sub ForceClose()
        Try
            ' Must be set before Close, because FormClosing reads it to decide whether to cancel.
            mblnShutdown = True
            Me.Close()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ' Allow the form to be shown with fade in effect.
    ' Note: Do not use Form.ShowDialog
    Public Shadows Sub Show(ByVal objOwner As Form, ByVal objLocation As Point)

        Try
            Me.Owner = objOwner
            Me.Location = objLocation
            mblnHide = False
            ' Starts fully transparent; at 0.15 per tick the timer needs about seven ticks to
            ' reach 1.
            Me.Opacity = 0
            ' Counts as active as on Windows, where Show activates at once; under Mono the
            ' Activated event comes later or never, and the first tick would hide the window.
            mblnWindowActive = True
            MyBase.Show()
            tmrOpacityTimer.Start()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    ' Allow the form to be hidden with fade out effect.
    Public Shadows Sub Hide()
        Try
            mblnHide = True
            tmrOpacityTimer.Start()
            ' If Owner is Nothing this throws to the error handler, but the fade-out has already
            ' started.
            Me.Owner.Activate()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmPropertiesBase_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Try
            mblnWindowActive = True
            CheckHide()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmPropertiesBase_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        Try
            mblnWindowActive = False
            CheckHide()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmPropertiesBase_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Try
            ' Width - 1 and Height - 1 because DrawRectangle includes the right and bottom edge,
            ' so the 1-pixel frame stays inside the form.
            e.Graphics.DrawRectangle(System.Drawing.SystemPens.ControlDarkDark, New Rectangle(0, 0, Me.Width - 1, Me.Height - 1))
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmPropertiesBase_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged
        Try
            lblTitle.Text = Me.Text
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub


    Private Sub frmPropertiesBase_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            ' Keeps the close button 2 pixels from the right edge; e.g. Width 200 and a button 16
            ' wide gives Left 182.
            cmdClose.Left = Me.Width - cmdClose.Width - 2
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub
#End Region

#Region "Methods"

    Private Sub CheckHide()
        Try
            ' Only a form that is both inactive and unsuspended starts fading out.
            If mblnSuspendHide OrElse mblnWindowActive Then Exit Sub
            Me.Hide()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub
#End Region


    Private Sub lblTitle_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTitle.MouseDown
        Try
            mblnTitleMouseDown = True
            ' MousePosition is in screen coordinates; converting it gives the grab point within
            ' the label.
            mobjTitleMousePosOffset = lblTitle.PointToClient(MousePosition)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub lblTitle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTitle.MouseUp
        Try
            mblnTitleMouseDown = False
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub lblTitle_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTitle.MouseMove
        Try
            If Not mblnTitleMouseDown Then Exit Sub
            ' Keeps the grab offset under the cursor; e.g. a grab at (10,5) with the cursor at
            ' (300,200) gives Location (290,195).
            Me.Location = Point.Subtract(MousePosition, New Size(mobjTitleMousePosOffset))
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Try
            ' Uses the fading Hide rather than Close, so the form survives for the next Show.
            Me.Hide()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub tmrOpacityTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrOpacityTimer.Tick

        Try
            ' A Deactivate during fade-in reverses the direction here, because losing focus also
            ' selects the fade-out branch.
            If mblnHide OrElse Not mblnWindowActive Then
                If Me.Opacity <= 0 Then
                    tmrOpacityTimer.Stop()
                    ' The base Hide runs only once the form is fully transparent, at the end of
                    ' the fade.
                    MyBase.Hide()
                Else
                    Me.Opacity -= 0.15
                End If
            Else
                If Me.Opacity >= 1 Then
                    ' At full opacity the timer stays off until Show or Hide starts it again.
                    tmrOpacityTimer.Stop()
                Else
                    Me.Opacity += 0.15
                End If
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub
End Class
