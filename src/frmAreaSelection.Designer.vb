<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAreaSelection
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso (Not (components) Is Nothing) Then
                components.Dispose()
            End If
            If Not IsNothing(mobjCrossPen) Then
                mobjCrossPen.Dispose()
                mobjCrossPen = Nothing
            End If

            If Not IsNothing(mobjSelectionPen) Then
                mobjSelectionPen.Dispose()
                mobjSelectionPen = Nothing
            End If

            If Not IsNothing(mobjImage) Then
                mobjImage.Dispose()
                mobjImage = Nothing
            End If

            If Not IsNothing(mobjTextFont) Then
                mobjTextFont.Dispose()
                mobjTextFont = Nothing
            End If
            If Not IsNothing(mobjTitleFont) Then
                mobjTitleFont.Dispose()
                mobjTitleFont = Nothing
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try

    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'frmAreaSelection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(209, 193)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "frmAreaSelection"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

End Class
