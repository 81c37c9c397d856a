''' <summary>
''' Lets the user choose the type of a new server from the available server factories. On load the
''' combo box is filled with the factory objects themselves, leaving out single-instance types that
''' already appear in the list of existing servers. ServerType returns the selected factory's type,
''' and closing with OK is refused while nothing is selected. The combo box is owner-drawn with each
''' factory's icon and name.
''' </summary>
Public Class frmServerType

    ''' <summary>
    ''' Existing servers, read only for the single-instance check during load.
    ''' </summary>
    Private mobjExistServerList As List(Of clsServer)


    Public Sub New(objExistServerList As List(Of clsServer))
        MyBase.New()
        InitializeComponent()
        mobjExistServerList = objExistServerList
    End Sub


    Public ReadOnly Property ServerType As String
        Get
            ' With nothing selected the cast yields Nothing and reading ServerType throws, which
            ' is why FormClosing blocks OK without a selection.
            Return CType(cmbServerType.SelectedItem, clsServerFactory).ServerType
        End Get
    End Property


    Private Sub frmServerType_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            For Each objFactory As clsServerFactory In clsServerFactoryLoader.GetFactoryList
                Dim blnAdd As Boolean = True
                ' A single-instance factory is skipped as soon as any existing server has the same
                ' ServerType; all other factories are always added.
                If objFactory.SingleInstance Then
                    For Each objExistServer As clsServer In mobjExistServerList
                        If objExistServer.ServerType = objFactory.ServerType Then blnAdd = False : Exit For
                    Next
                End If
                If blnAdd Then
                    cmbServerType.Items.Add(objFactory)
                End If
            Next
            ' If no factory was added, setting index 0 throws and the handler below reports it.
            cmbServerType.SelectedIndex = 0

            ' Translation runs after the items are added.
            clsNLS.NLS.Translate(Me)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub


    Private Sub frmServerType_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If Me.DialogResult = System.Windows.Forms.DialogResult.OK Then
                If IsNothing(cmbServerType.SelectedItem) Then
                    MessageBox.Show("Select a server type!", "RallaLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    cmbServerType.Focus()
                    ' Cancelling the close keeps the dialog open so the user can still pick a
                    ' type.
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub


    Private Sub cmbServerType_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles cmbServerType.DrawItem
        Try
            ' DrawItem can arrive with index -1, e.g. for an empty selection, and then nothing is
            ' drawn.
            If e.Index > -1 Then

                Dim objServerTypes As clsServerFactory = cmbServerType.Items(e.Index)

                e.DrawBackground()

                Dim intLeft As Integer

                'draw image
                Dim objImage As Image = objServerTypes.Image15
                If Not IsNothing(objImage) Then
                    e.Graphics.DrawImage(objImage, e.Bounds.X, e.Bounds.Y)
                    ' The text is shifted right by the icon width, and by zero when a factory has
                    ' no image.
                    intLeft = objImage.Width
                End If

                'draw text
                Using objBrush As New Pen(e.ForeColor)
                    ' The pen is used only for its Brush, which paints the text in the item's
                    ' foreground color inside a 15-pixel-high rectangle.
                    e.Graphics.DrawString(objServerTypes.ServerTypeName, cmbServerType.Font, objBrush.Brush, New RectangleF(e.Bounds.X + intLeft, e.Bounds.Y, e.Bounds.Width, 15))
                End Using

                'draw focus rectangle
                e.DrawFocusRectangle()
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

End Class
