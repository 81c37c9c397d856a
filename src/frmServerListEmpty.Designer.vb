<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmServerListEmpty
    Inherits RallaLin.frmFormBase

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
        Me.lblMessage = New System.Windows.Forms.Label
        Me.chkShowMessage = New System.Windows.Forms.CheckBox
        Me.cmdSettings = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblMessage
        '
        Me.lblMessage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMessage.Location = New System.Drawing.Point(12, 12)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(388, 30)
        Me.lblMessage.TabIndex = 0
        Me.lblMessage.Tag = "123"
        Me.lblMessage.Text = "Set up a server in the Settings"
        '
        'chkShowMessage
        '
        Me.chkShowMessage.AutoSize = True
        Me.chkShowMessage.Checked = True
        Me.chkShowMessage.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowMessage.Location = New System.Drawing.Point(15, 50)
        Me.chkShowMessage.Name = "chkShowMessage"
        Me.chkShowMessage.Size = New System.Drawing.Size(253, 17)
        Me.chkShowMessage.TabIndex = 3
        Me.chkShowMessage.Tag = "130"
        Me.chkShowMessage.Text = "Show message on start, if server list is empty"
        Me.chkShowMessage.UseVisualStyleBackColor = True
        '
        'cmdSettings
        '
        Me.cmdSettings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSettings.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.cmdSettings.Location = New System.Drawing.Point(206, 82)
        Me.cmdSettings.Name = "cmdSettings"
        Me.cmdSettings.Size = New System.Drawing.Size(94, 26)
        Me.cmdSettings.TabIndex = 1
        Me.cmdSettings.Tag = "113"
        Me.cmdSettings.Text = "Settings..."
        Me.cmdSettings.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.No
        Me.cmdClose.Location = New System.Drawing.Point(306, 82)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(94, 26)
        Me.cmdClose.TabIndex = 2
        Me.cmdClose.Tag = "37"
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'frmServerListEmpty
        '
        Me.AcceptButton = Me.cmdSettings
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(412, 120)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.chkShowMessage)
        Me.Controls.Add(Me.cmdSettings)
        Me.Controls.Add(Me.cmdClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmServerListEmpty"
        Me.Text = "RallaLin"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents chkShowMessage As System.Windows.Forms.CheckBox
    Friend WithEvents cmdSettings As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
