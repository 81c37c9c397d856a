<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlOnTimeServerControl
    Inherits uctlServerControl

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
        Me.numSourceId = New System.Windows.Forms.NumericUpDown
        Me.optDefect = New System.Windows.Forms.RadioButton
        Me.optFeature = New System.Windows.Forms.RadioButton
        Me.optTask = New System.Windows.Forms.RadioButton
        Me.txtComment = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.optIncident = New System.Windows.Forms.RadioButton
        Me.txtIncidentNumber = New System.Windows.Forms.TextBox
        CType(Me.numSourceId, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdSend
        '
        Me.cmdSend.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSend.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSend.Location = New System.Drawing.Point(0, 188)
        Me.cmdSend.Name = "cmdSend"
        Me.cmdSend.Size = New System.Drawing.Size(167, 29)
        Me.cmdSend.TabIndex = 22
        Me.cmdSend.Tag = "107"
        Me.cmdSend.Text = "Send"
        Me.cmdSend.UseVisualStyleBackColor = True
        '
        'numSourceId
        '
        Me.numSourceId.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.numSourceId.Location = New System.Drawing.Point(21, 95)
        Me.numSourceId.Maximum = New Decimal(New Integer() {1000000000, 0, 0, 0})
        Me.numSourceId.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numSourceId.Name = "numSourceId"
        Me.numSourceId.Size = New System.Drawing.Size(121, 20)
        Me.numSourceId.TabIndex = 33
        Me.numSourceId.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numSourceId.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'optDefect
        '
        Me.optDefect.AutoSize = True
        Me.optDefect.Checked = True
        Me.optDefect.Location = New System.Drawing.Point(0, 3)
        Me.optDefect.Name = "optDefect"
        Me.optDefect.Size = New System.Drawing.Size(57, 17)
        Me.optDefect.TabIndex = 37
        Me.optDefect.TabStop = True
        Me.optDefect.Tag = "182"
        Me.optDefect.Text = "Defect"
        Me.optDefect.UseVisualStyleBackColor = True
        '
        'optFeature
        '
        Me.optFeature.AutoSize = True
        Me.optFeature.Location = New System.Drawing.Point(0, 26)
        Me.optFeature.Name = "optFeature"
        Me.optFeature.Size = New System.Drawing.Size(61, 17)
        Me.optFeature.TabIndex = 38
        Me.optFeature.TabStop = True
        Me.optFeature.Tag = "183"
        Me.optFeature.Text = "Feature"
        Me.optFeature.UseVisualStyleBackColor = True
        '
        'optTask
        '
        Me.optTask.AutoSize = True
        Me.optTask.Location = New System.Drawing.Point(0, 49)
        Me.optTask.Name = "optTask"
        Me.optTask.Size = New System.Drawing.Size(49, 17)
        Me.optTask.TabIndex = 39
        Me.optTask.TabStop = True
        Me.optTask.Tag = "184"
        Me.optTask.Text = "Task"
        Me.optTask.UseVisualStyleBackColor = True
        '
        'txtComment
        '
        Me.txtComment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComment.Location = New System.Drawing.Point(0, 140)
        Me.txtComment.Multiline = True
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(167, 42)
        Me.txtComment.TabIndex = 41
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(0, 124)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 40
        Me.Label2.Tag = "185"
        Me.Label2.Text = "Description:"
        '
        'optIncident
        '
        Me.optIncident.AutoSize = True
        Me.optIncident.Location = New System.Drawing.Point(0, 72)
        Me.optIncident.Name = "optIncident"
        Me.optIncident.Size = New System.Drawing.Size(63, 17)
        Me.optIncident.TabIndex = 42
        Me.optIncident.TabStop = True
        Me.optIncident.Tag = "232"
        Me.optIncident.Text = "Incident"
        Me.optIncident.UseVisualStyleBackColor = True
        '
        'txtIncidentNumber
        '
        Me.txtIncidentNumber.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIncidentNumber.Location = New System.Drawing.Point(21, 95)
        Me.txtIncidentNumber.Name = "txtIncidentNumber"
        Me.txtIncidentNumber.Size = New System.Drawing.Size(121, 20)
        Me.txtIncidentNumber.TabIndex = 43
        '
        'uctlOnTimeServerControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtIncidentNumber)
        Me.Controls.Add(Me.optIncident)
        Me.Controls.Add(Me.txtComment)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.optTask)
        Me.Controls.Add(Me.optFeature)
        Me.Controls.Add(Me.optDefect)
        Me.Controls.Add(Me.numSourceId)
        Me.Controls.Add(Me.cmdSend)
        Me.Name = "uctlOnTimeServerControl"
        Me.Size = New System.Drawing.Size(167, 216)
        CType(Me.numSourceId, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdSend As System.Windows.Forms.Button
    Friend WithEvents numSourceId As System.Windows.Forms.NumericUpDown
    Friend WithEvents optDefect As System.Windows.Forms.RadioButton
    Friend WithEvents optFeature As System.Windows.Forms.RadioButton
    Friend WithEvents optTask As System.Windows.Forms.RadioButton
    Friend WithEvents txtComment As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents optIncident As System.Windows.Forms.RadioButton
    Friend WithEvents txtIncidentNumber As System.Windows.Forms.TextBox

End Class
