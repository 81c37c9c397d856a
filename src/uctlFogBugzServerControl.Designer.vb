<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlFogBugzServerControl
    Inherits RallaLin.uctlServerControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.numAttachCaseNumber = New System.Windows.Forms.NumericUpDown
        Me.cmdSend = New System.Windows.Forms.Button
        Me.optSendAttach = New System.Windows.Forms.RadioButton
        Me.optSendNew = New System.Windows.Forms.RadioButton
        CType(Me.numAttachCaseNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'numAttachCaseNumber
        '
        Me.numAttachCaseNumber.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.numAttachCaseNumber.Location = New System.Drawing.Point(23, 51)
        Me.numAttachCaseNumber.Maximum = New Decimal(New Integer() {1000000000, 0, 0, 0})
        Me.numAttachCaseNumber.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAttachCaseNumber.Name = "numAttachCaseNumber"
        Me.numAttachCaseNumber.Size = New System.Drawing.Size(118, 20)
        Me.numAttachCaseNumber.TabIndex = 25
        Me.numAttachCaseNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numAttachCaseNumber.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmdSend
        '
        Me.cmdSend.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSend.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSend.Location = New System.Drawing.Point(0, 83)
        Me.cmdSend.Name = "cmdSend"
        Me.cmdSend.Size = New System.Drawing.Size(167, 29)
        Me.cmdSend.TabIndex = 22
        Me.cmdSend.Tag = "107"
        Me.cmdSend.Text = "Send"
        Me.cmdSend.UseVisualStyleBackColor = True
        '
        'optSendAttach
        '
        Me.optSendAttach.AutoSize = True
        Me.optSendAttach.Location = New System.Drawing.Point(0, 26)
        Me.optSendAttach.Name = "optSendAttach"
        Me.optSendAttach.Size = New System.Drawing.Size(133, 17)
        Me.optSendAttach.TabIndex = 24
        Me.optSendAttach.Tag = "106"
        Me.optSendAttach.Text = "Attach to existing Case"
        Me.optSendAttach.UseVisualStyleBackColor = True
        '
        'optSendNew
        '
        Me.optSendNew.AutoSize = True
        Me.optSendNew.Checked = True
        Me.optSendNew.Location = New System.Drawing.Point(0, 3)
        Me.optSendNew.Name = "optSendNew"
        Me.optSendNew.Size = New System.Drawing.Size(74, 17)
        Me.optSendNew.TabIndex = 23
        Me.optSendNew.TabStop = True
        Me.optSendNew.Tag = "105"
        Me.optSendNew.Text = "New Case"
        Me.optSendNew.UseVisualStyleBackColor = True
        '
        'uctlFogBugzServerControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.numAttachCaseNumber)
        Me.Controls.Add(Me.cmdSend)
        Me.Controls.Add(Me.optSendAttach)
        Me.Controls.Add(Me.optSendNew)
        Me.Name = "uctlFogBugzServerControl"
        Me.Size = New System.Drawing.Size(167, 112)
        CType(Me.numAttachCaseNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents numAttachCaseNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdSend As System.Windows.Forms.Button
    Friend WithEvents optSendAttach As System.Windows.Forms.RadioButton
    Friend WithEvents optSendNew As System.Windows.Forms.RadioButton

End Class
