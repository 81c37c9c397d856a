<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlBugTrackerNetServerControl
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
        Me.numAttachBugID = New System.Windows.Forms.NumericUpDown()
        Me.cmdSend = New System.Windows.Forms.Button()
        Me.optSendAttach = New System.Windows.Forms.RadioButton()
        Me.optSendNew = New System.Windows.Forms.RadioButton()
        Me.txtComment = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.numAttachBugID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'numAttachBugID
        '
        Me.numAttachBugID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.numAttachBugID.Location = New System.Drawing.Point(23, 51)
        Me.numAttachBugID.Maximum = New Decimal(New Integer() {1000000000, 0, 0, 0})
        Me.numAttachBugID.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAttachBugID.Name = "numAttachBugID"
        Me.numAttachBugID.Size = New System.Drawing.Size(118, 20)
        Me.numAttachBugID.TabIndex = 25
        Me.numAttachBugID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numAttachBugID.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmdSend
        '
        Me.cmdSend.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSend.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSend.Location = New System.Drawing.Point(0, 145)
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
        Me.optSendAttach.Size = New System.Drawing.Size(128, 17)
        Me.optSendAttach.TabIndex = 24
        Me.optSendAttach.Tag = "170"
        Me.optSendAttach.Text = "Attach to existing Bug"
        Me.optSendAttach.UseVisualStyleBackColor = True
        '
        'optSendNew
        '
        Me.optSendNew.AutoSize = True
        Me.optSendNew.Checked = True
        Me.optSendNew.Location = New System.Drawing.Point(0, 3)
        Me.optSendNew.Name = "optSendNew"
        Me.optSendNew.Size = New System.Drawing.Size(69, 17)
        Me.optSendNew.TabIndex = 23
        Me.optSendNew.TabStop = True
        Me.optSendNew.Tag = "169"
        Me.optSendNew.Text = "New Bug"
        Me.optSendNew.UseVisualStyleBackColor = True
        '
        'txtComment
        '
        Me.txtComment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComment.Location = New System.Drawing.Point(0, 97)
        Me.txtComment.MaxLength = 200
        Me.txtComment.Multiline = True
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(167, 42)
        Me.txtComment.TabIndex = 34
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(-3, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 33
        Me.Label2.Tag = "164"
        Me.Label2.Text = "Comment:"
        '
        'uctlBugTrackerNetServerControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtComment)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numAttachBugID)
        Me.Controls.Add(Me.cmdSend)
        Me.Controls.Add(Me.optSendAttach)
        Me.Controls.Add(Me.optSendNew)
        Me.Name = "uctlBugTrackerNetServerControl"
        Me.Size = New System.Drawing.Size(167, 177)
        CType(Me.numAttachBugID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents numAttachBugID As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdSend As System.Windows.Forms.Button
    Friend WithEvents optSendAttach As System.Windows.Forms.RadioButton
    Friend WithEvents optSendNew As System.Windows.Forms.RadioButton
    Friend WithEvents txtComment As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
