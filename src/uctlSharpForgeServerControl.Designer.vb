<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlSharpForgeServerControl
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
        Me.cmdSend = New System.Windows.Forms.Button
        Me.numWorkItemId = New System.Windows.Forms.NumericUpDown
        Me.optSendAttach = New System.Windows.Forms.RadioButton
        Me.optSendNew = New System.Windows.Forms.RadioButton
        CType(Me.numWorkItemId, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'numWorkItemId
        '
        Me.numWorkItemId.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.numWorkItemId.Location = New System.Drawing.Point(23, 51)
        Me.numWorkItemId.Maximum = New Decimal(New Integer() {1000000000, 0, 0, 0})
        Me.numWorkItemId.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numWorkItemId.Name = "numWorkItemId"
        Me.numWorkItemId.Size = New System.Drawing.Size(118, 20)
        Me.numWorkItemId.TabIndex = 33
        Me.numWorkItemId.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numWorkItemId.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'optSendAttach
        '
        Me.optSendAttach.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optSendAttach.Location = New System.Drawing.Point(0, 26)
        Me.optSendAttach.Name = "optSendAttach"
        Me.optSendAttach.Size = New System.Drawing.Size(159, 17)
        Me.optSendAttach.TabIndex = 43
        Me.optSendAttach.Tag = "203"
        Me.optSendAttach.Text = "Attach to existing work item"
        Me.optSendAttach.UseVisualStyleBackColor = True
        '
        'optSendNew
        '
        Me.optSendNew.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.optSendNew.Checked = True
        Me.optSendNew.Location = New System.Drawing.Point(0, 3)
        Me.optSendNew.Name = "optSendNew"
        Me.optSendNew.Size = New System.Drawing.Size(159, 17)
        Me.optSendNew.TabIndex = 42
        Me.optSendNew.TabStop = True
        Me.optSendNew.Tag = "202"
        Me.optSendNew.Text = "New work item"
        Me.optSendNew.UseVisualStyleBackColor = True
        '
        'uctlSharpForgeServerControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.optSendAttach)
        Me.Controls.Add(Me.optSendNew)
        Me.Controls.Add(Me.numWorkItemId)
        Me.Controls.Add(Me.cmdSend)
        Me.Name = "uctlSharpForgeServerControl"
        Me.Size = New System.Drawing.Size(167, 112)
        CType(Me.numWorkItemId, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdSend As System.Windows.Forms.Button
    Friend WithEvents numWorkItemId As System.Windows.Forms.NumericUpDown
    Friend WithEvents optSendAttach As System.Windows.Forms.RadioButton
    Friend WithEvents optSendNew As System.Windows.Forms.RadioButton
End Class
