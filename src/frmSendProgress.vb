''' <summary>
''' Shows a server name and a message while an image slides across the form, and refuses every close
''' request until ForceClose is called. Show puts the image at the left edge and starts the timer,
''' and Hide stops it. Each tick moves the image right and wraps it back off the left edge once it
''' passes the form's width. The FormClosing handler cancels any close unless the force flag is set.
''' </summary>
Public Class frmSendProgress
    Inherits frmFormBase

#Region "Windows Form Designer generated code"
    Public Sub New()
        MyBase.New()

        ' Cleared before InitializeComponent so the form starts out unable to be closed by the
        ' user.
        mblnForceClose = False

        InitializeComponent()
    End Sub
#End Region

    Public Property ServerName() As String
        Get
            Return Me.lblServerName.Text
        End Get
        Set(ByVal Value As String)
            lblServerName.Text = Value
        End Set
    End Property

    Public Property Message() As String
        Get
            Return Me.lblMessage.Text
        End Get
        Set(ByVal Value As String)
            lblMessage.Text = Value
        End Set
    End Property

    Private Sub frmSendProgress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            clsNLS.NLS.Translate(Me)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Public Overloads Sub Show()
        Try

            MyBase.Show()

            picSend.Left = 0
            tmrAnimateTimer.Start()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Public Overloads Sub Hide()
        Try

            MyBase.Hide()

            tmrAnimateTimer.Stop()

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub tmrAnimateTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrAnimateTimer.Tick
        Try
            ' The image moves 5 pixels per tick. With a form 300 wide and an image 40 wide, it
            ' runs until Left reaches 300, then restarts at -40 and slides back in from the left.
            picSend.Left = picSend.Left + 5

            If picSend.Left >= Me.Width Then
                picSend.Left = 0 - picSend.Width
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private mblnForceClose As Boolean

    Public Sub ForceClose()
        Try
            ' The flag must be set before Close, because Close raises FormClosing, which cancels
            ' whenever the flag is still False.
            mblnForceClose = True
            Me.Close()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub frmSendProgress_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            e.Cancel = Not mblnForceClose
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub
End Class
