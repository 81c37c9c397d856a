' Combo box that lists font families and paints each entry's name in its own typeface. The
' constructor fills Items only with families from clsHelper.GetFontFamilies that support bold,
' italic and underline, so each item is a FontFamily, which DrawItem assumes when it casts
' Items(e.Index). DrawItem skips out-of-range indexes such as -1 and builds a regular font at the
' control's size. It fills the selected or window background, draws a focus rectangle for selected
' items when focus cues are shown, writes the name one pixel below the top, and then disposes the
' font.
Partial Public Class uctlFontComboBox

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim ff As FontFamily
        For Each ff In clsHelper.GetFontFamilies()
            If ff.IsStyleAvailable(FontStyle.Bold) AndAlso ff.IsStyleAvailable(FontStyle.Italic) AndAlso ff.IsStyleAvailable(FontStyle.Underline) Then
                Items.Add(ff)
            End If
        Next

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub uctlFontComboBox_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles MyBase.DrawItem

        If e.Index >= 0 AndAlso e.Index < Me.Items.Count Then
            Dim objFontFamily As System.Drawing.FontFamily = Me.Items(e.Index)
            Dim objFont As New System.Drawing.Font(objFontFamily, Me.Font.Size, FontStyle.Regular, GraphicsUnit.Point)

            If (e.State And DrawItemState.Selected) <> 0 Then
                e.Graphics.FillRectangle(SystemBrushes.Highlight, e.Bounds)
                If Me.ShowFocusCues Then
                    ControlPaint.DrawFocusRectangle(e.Graphics, e.Bounds)
                End If
                e.Graphics.DrawString(objFontFamily.Name, objFont, SystemBrushes.HighlightText, e.Bounds.Left, e.Bounds.Top + 1)
            Else
                e.Graphics.FillRectangle(SystemBrushes.Window, e.Bounds)
                e.Graphics.DrawString(objFontFamily.Name, objFont, SystemBrushes.WindowText, e.Bounds.Left, e.Bounds.Top + 1)
            End If

            objFont.Dispose()

        End If

    End Sub


End Class
