<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlDoneDoneServerControl
    Inherits uctlServerControl

#Region "Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cmdSend = New System.Windows.Forms.Button
        Me.txtComment = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.numAttachIssueID = New System.Windows.Forms.NumericUpDown
        Me.optSendAttach = New System.Windows.Forms.RadioButton
        Me.optSendNew = New System.Windows.Forms.RadioButton
        CType(Me.numAttachIssueID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdSend
        '
        Me.cmdSend.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSend.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSend.Location = New System.Drawing.Point(0, 145)
        Me.cmdSend.Name = "cmdSend"
        Me.cmdSend.Size = New System.Drawing.Size(167, 29)
        Me.cmdSend.TabIndex = 26
        Me.cmdSend.Tag = "107"
        Me.cmdSend.Text = "Send"
        Me.cmdSend.UseVisualStyleBackColor = True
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
        Me.txtComment.TabIndex = 39
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(-3, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 38
        Me.Label2.Tag = "164"
        Me.Label2.Text = "Comment:"
        '
        'numAttachIssueID
        '
        Me.numAttachIssueID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.numAttachIssueID.Location = New System.Drawing.Point(23, 51)
        Me.numAttachIssueID.Maximum = New Decimal(New Integer() {1000000000, 0, 0, 0})
        Me.numAttachIssueID.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAttachIssueID.Name = "numAttachIssueID"
        Me.numAttachIssueID.Size = New System.Drawing.Size(118, 20)
        Me.numAttachIssueID.TabIndex = 37
        Me.numAttachIssueID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numAttachIssueID.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'optSendAttach
        '
        Me.optSendAttach.AutoSize = True
        Me.optSendAttach.Location = New System.Drawing.Point(0, 26)
        Me.optSendAttach.Name = "optSendAttach"
        Me.optSendAttach.Size = New System.Drawing.Size(134, 17)
        Me.optSendAttach.TabIndex = 36
        Me.optSendAttach.Tag = "258"
        Me.optSendAttach.Text = "Attach to existing Issue"
        Me.optSendAttach.UseVisualStyleBackColor = True
        '
        'optSendNew
        '
        Me.optSendNew.AutoSize = True
        Me.optSendNew.Checked = True
        Me.optSendNew.Location = New System.Drawing.Point(0, 3)
        Me.optSendNew.Name = "optSendNew"
        Me.optSendNew.Size = New System.Drawing.Size(74, 17)
        Me.optSendNew.TabIndex = 35
        Me.optSendNew.TabStop = True
        Me.optSendNew.Tag = "257"
        Me.optSendNew.Text = "New issue"
        Me.optSendNew.UseVisualStyleBackColor = True
        '
        'uctlDoneDoneServerControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtComment)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numAttachIssueID)
        Me.Controls.Add(Me.optSendAttach)
        Me.Controls.Add(Me.optSendNew)
        Me.Controls.Add(Me.cmdSend)
        Me.Name = "uctlDoneDoneServerControl"
        Me.Size = New System.Drawing.Size(167, 174)
        CType(Me.numAttachIssueID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdSend As System.Windows.Forms.Button
    Friend WithEvents txtComment As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numAttachIssueID As System.Windows.Forms.NumericUpDown
    Friend WithEvents optSendAttach As System.Windows.Forms.RadioButton
    Friend WithEvents optSendNew As System.Windows.Forms.RadioButton
#End Region

End Class
