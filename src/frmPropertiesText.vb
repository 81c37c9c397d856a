''' <summary>
''' Edits one clsText on the canvas. Init copies the object's font, color and text into the
''' controls. After that, each control's change event writes straight back into the object. All font
''' controls go through SetFont, which builds a whole new Font from the current family, size and
''' style controls instead of changing one attribute. Init must run before any handler fires, since
''' every handler reads mobjText.
''' </summary>
Public Class frmPropertiesText
    Inherits frmPropertiesBase

    Private mobjText As clsText
    ''' <summary>
    ''' True only while Init fills the controls, so the change events raised by those assignments do
    ''' not make SetFont build a Font from a partly loaded set of controls.
    ''' </summary>
    Private mblnInitialize As Boolean

    Public Sub New(ByVal objCanvas As uctlCanvas)
        MyBase.New(objCanvas)
        Me.InitializeComponent()
        ' Translation runs only at run time, so the designer shows the form without calling
        ' clsNLS.
        If System.ComponentModel.LicenseManager.UsageMode = System.ComponentModel.LicenseUsageMode.Runtime Then clsNLS.NLS.Translate(Me)
    End Sub

    Public Overloads Sub Init(ByVal objText As clsText)
        Try
            mobjText = objText
            ' The flag is set before the first control assignment and cleared after the last,
            ' which covers every font event Init can raise.
            mblnInitialize = True
            Me.cmbFonts.SelectedItem = mobjText.Font.FontFamily
            Me.cmbSize.SelectedItem = mobjText.Font.Size
            Me.chkBold.Selected = mobjText.Font.Bold
            Me.chkItalic.Selected = mobjText.Font.Italic
            Me.chkUnderline.Selected = mobjText.Font.Underline
            Me.cmdColor.Color = mobjText.Color
            Me.txtText.Text = mobjText.Text
            mblnInitialize = False
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Public Overloads Sub Show(ByVal objOwner As Form, ByVal objLocation As Point)
        Try
            MyBase.Show(objOwner, objLocation)
            ' Focus goes to the text box after the base Show, so typing edits the text at once.
            Me.txtText.Focus()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub txtText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtText.TextChanged
        ' There is no mblnInitialize check here, so during Init this writes the object's own text
        ' back to it.
        mobjText.Text = Me.txtText.Text
    End Sub

    Private Sub cmbFonts_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFonts.SelectedIndexChanged
        Try
            SetFont()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmbSize_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSize.SelectedIndexChanged
        Try
            SetFont()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdSizeUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmdSizeUp.MouseDown
        Try
            ' Changing SelectedIndex raises cmbSize_SelectedIndexChanged, so the button reaches
            ' the font through SetFont. With 5 items, index 4 stays at 4, and index -1 (no
            ' selection) moves to 0.
            If cmbSize.SelectedIndex < (cmbSize.Items.Count - 1) Then cmbSize.SelectedIndex += 1
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdSizeDown_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmdSizeDown.MouseDown
        Try
            ' At index 0, or at -1 with no selection, nothing changes.
            If cmbSize.SelectedIndex > 0 Then cmbSize.SelectedIndex -= 1
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub chkBold_SelectedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBold.SelectedChanged
        Try
            SetFont()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub chkItalic_SelectedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkItalic.SelectedChanged
        Try
            SetFont()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub chkUnderline_SelectedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkUnderline.SelectedChanged
        Try
            SetFont()
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub SetFont()
        Try

            ' This skips the events that Init raises, so the object keeps its font until the user
            ' changes a control.
            If mblnInitialize Then Exit Sub

            ' Each checked box ORs in its flag. For example, Bold and Underline checked gives Bold
            ' Or Underline, and no boxes checked leaves Regular.
            Dim objFontStyle As FontStyle = FontStyle.Regular
            If Me.chkBold.Selected Then objFontStyle = objFontStyle Or FontStyle.Bold
            If Me.chkItalic.Selected Then objFontStyle = objFontStyle Or FontStyle.Italic
            If Me.chkUnderline.Selected Then objFontStyle = objFontStyle Or FontStyle.Underline

            ' The size item is converted with CInt, and the new Font replaces the object's Font
            ' outright.
            mobjText.Font = New Font(DirectCast(Me.cmbFonts.SelectedItem, FontFamily), CInt(Me.cmbSize.SelectedItem), objFontStyle)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdBringToFront_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBringToFront.Click
        Try
            Me.Canvas.BringToFront(mobjText)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdSentToBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSentToBack.Click
        Try
            Me.Canvas.SendToBack(mobjText)
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdColor_ColorSelected(ByVal sender As Object, ByVal e As clsColorEventArgs) Handles cmdColor.ColorSelected
        Try
            mobjText.Color = e.Color
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdColor_MouseOverColor(ByVal sender As Object, ByVal e As clsColorEventArgs) Handles cmdColor.MouseOverColor
        Try
            ' The color is applied while the pointer moves over the palette, before any selection
            ' is made.
            mobjText.Color = e.Color
        Catch ex As Exception
            clsGEH.ErrorHandler(ex, Me)
        End Try
    End Sub

    Private Sub cmdColor_DropDownWindowClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdColor.DropDownWindowClosed
        Me.SuspendHide = False
    End Sub

    Private Sub cmdColor_DropDownWindowOpen(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdColor.DropDownWindowOpen
        ' SuspendHide stays True for as long as the colour drop-down is open and is set back to
        ' False when it closes.
        Me.SuspendHide = True
    End Sub

End Class
