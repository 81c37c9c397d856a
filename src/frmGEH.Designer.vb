<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGEH
    Inherits frmFormBase

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdShutdown = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdShowDetails = New System.Windows.Forms.Button
        Me.txtBugDetails = New System.Windows.Forms.TextBox
        Me.cmdSubmitBug = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Location = New System.Drawing.Point(334, 119)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(118, 26)
        Me.cmdClose.TabIndex = 0
        Me.cmdClose.Tag = "37"
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'cmdShutdown
        '
        Me.cmdShutdown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdShutdown.Location = New System.Drawing.Point(12, 119)
        Me.cmdShutdown.Name = "cmdShutdown"
        Me.cmdShutdown.Size = New System.Drawing.Size(136, 26)
        Me.cmdShutdown.TabIndex = 1
        Me.cmdShutdown.Tag = "44"
        Me.cmdShutdown.Text = "Shutdown Application"
        Me.cmdShutdown.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 37)
        Me.Label1.TabIndex = 3
        Me.Label1.Tag = "42"
        Me.Label1.Text = "Oops !!!"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(163, 18)
        Me.Label2.TabIndex = 4
        Me.Label2.Tag = "43"
        Me.Label2.Text = "Error in RallaLin"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Location = New System.Drawing.Point(-20, 105)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(510, 2)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'cmdShowDetails
        '
        Me.cmdShowDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdShowDetails.Location = New System.Drawing.Point(295, 56)
        Me.cmdShowDetails.Name = "cmdShowDetails"
        Me.cmdShowDetails.Size = New System.Drawing.Size(160, 26)
        Me.cmdShowDetails.TabIndex = 6
        Me.cmdShowDetails.Tag = "46"
        Me.cmdShowDetails.Text = "Show Details "
        Me.cmdShowDetails.UseVisualStyleBackColor = True
        '
        'txtBugDetails
        '
        Me.txtBugDetails.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBugDetails.Location = New System.Drawing.Point(10, 95)
        Me.txtBugDetails.Multiline = True
        Me.txtBugDetails.Name = "txtBugDetails"
        Me.txtBugDetails.ReadOnly = True
        Me.txtBugDetails.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtBugDetails.Size = New System.Drawing.Size(444, 4)
        Me.txtBugDetails.TabIndex = 7
        Me.txtBugDetails.Visible = False
        '
        'cmdSubmitBug
        '
        Me.cmdSubmitBug.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSubmitBug.Image = My.Resources.Resources.mail_blue
        Me.cmdSubmitBug.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSubmitBug.Location = New System.Drawing.Point(295, 18)
        Me.cmdSubmitBug.Name = "cmdSubmitBug"
        Me.cmdSubmitBug.Size = New System.Drawing.Size(160, 26)
        Me.cmdSubmitBug.TabIndex = 8
        Me.cmdSubmitBug.Tag = "45"
        Me.cmdSubmitBug.Text = "Report Bug"
        Me.cmdSubmitBug.UseVisualStyleBackColor = True
        '
        'frmGEH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(464, 158)
        Me.Controls.Add(Me.cmdSubmitBug)
        Me.Controls.Add(Me.txtBugDetails)
        Me.Controls.Add(Me.cmdShowDetails)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdShutdown)
        Me.Controls.Add(Me.cmdClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(470, 183)
        Me.Name = "frmGEH"
        Me.Text = "RallaLin"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdShutdown As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdShowDetails As System.Windows.Forms.Button
    Friend WithEvents txtBugDetails As System.Windows.Forms.TextBox
    Friend WithEvents cmdSubmitBug As System.Windows.Forms.Button
End Class
