<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFogBugzSend
    Inherits frmFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtPage = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtPage
        '
        Me.txtPage.BackColor = System.Drawing.SystemColors.Window
        Me.txtPage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPage.Location = New System.Drawing.Point(0, 0)
        Me.txtPage.Multiline = True
        Me.txtPage.Name = "txtPage"
        Me.txtPage.ReadOnly = True
        Me.txtPage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPage.Size = New System.Drawing.Size(624, 442)
        Me.txtPage.TabIndex = 0
        '
        'frmFogBugzSend
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 442)
        Me.Controls.Add(Me.txtPage)
        Me.Name = "frmFogBugzSend"
        Me.Tag = ""
        Me.Text = "FogBugz"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPage As System.Windows.Forms.TextBox
End Class
