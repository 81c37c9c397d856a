<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInfo))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtHomepage = New System.Windows.Forms.TextBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.cmdLicense = New System.Windows.Forms.Button()
        Me.cmdReleaseNotes = New System.Windows.Forms.Button()
        Me.lblDonate = New System.Windows.Forms.Label()
        Me.pnlDonate = New System.Windows.Forms.Panel()
        Me.picDonate = New System.Windows.Forms.PictureBox()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pnlDonate.SuspendLayout()
        CType(Me.picDonate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Location = New System.Drawing.Point(-360, 298)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(727, 2)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Location = New System.Drawing.Point(254, 311)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(94, 26)
        Me.cmdClose.TabIndex = 11
        Me.cmdClose.Tag = "37"
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Location = New System.Drawing.Point(12, 127)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(82, 13)
        Me.lblVersion.TabIndex = 14
        Me.lblVersion.Text = "Version X.X.X.X"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(175, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Tag = "33"
        Me.Label3.Text = "Screenshot Tool for software tester."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 102)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Tag = "34"
        Me.Label1.Text = "By TeltaRel"
        '
        'txtHomepage
        '
        Me.txtHomepage.BackColor = System.Drawing.SystemColors.Control
        Me.txtHomepage.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHomepage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtHomepage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtHomepage.ForeColor = System.Drawing.Color.Blue
        Me.txtHomepage.Location = New System.Drawing.Point(15, 148)
        Me.txtHomepage.Name = "txtHomepage"
        Me.txtHomepage.ReadOnly = True
        Me.txtHomepage.Size = New System.Drawing.Size(206, 13)
        Me.txtHomepage.TabIndex = 21
        Me.txtHomepage.Text = "HOMEPAGE"
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.SystemColors.Control
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtEmail.ForeColor = System.Drawing.Color.Blue
        Me.txtEmail.Location = New System.Drawing.Point(15, 167)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ReadOnly = True
        Me.txtEmail.Size = New System.Drawing.Size(206, 13)
        Me.txtEmail.TabIndex = 22
        Me.txtEmail.Text = "MAIL"
        '
        'cmdLicense
        '
        Me.cmdLicense.Location = New System.Drawing.Point(16, 200)
        Me.cmdLicense.Name = "cmdLicense"
        Me.cmdLicense.Size = New System.Drawing.Size(160, 26)
        Me.cmdLicense.TabIndex = 23
        Me.cmdLicense.Tag = "35"
        Me.cmdLicense.Text = "License"
        Me.cmdLicense.UseVisualStyleBackColor = True
        '
        'cmdReleaseNotes
        '
        Me.cmdReleaseNotes.Location = New System.Drawing.Point(182, 200)
        Me.cmdReleaseNotes.Name = "cmdReleaseNotes"
        Me.cmdReleaseNotes.Size = New System.Drawing.Size(160, 26)
        Me.cmdReleaseNotes.TabIndex = 24
        Me.cmdReleaseNotes.Tag = "36"
        Me.cmdReleaseNotes.Text = "Release Notes"
        Me.cmdReleaseNotes.UseVisualStyleBackColor = True
        '
        'lblDonate
        '
        Me.lblDonate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDonate.Location = New System.Drawing.Point(109, 3)
        Me.lblDonate.Name = "lblDonate"
        Me.lblDonate.Size = New System.Drawing.Size(230, 43)
        Me.lblDonate.TabIndex = 25
        Me.lblDonate.Tag = "193"
        Me.lblDonate.Text = "Spenden Sie, wenn RallaLin Ihren Alltag erleichtert, und unterstützen Sie dam" & _
            "it die Weiterentwicklung."
        '
        'pnlDonate
        '
        Me.pnlDonate.BackColor = System.Drawing.Color.White
        Me.pnlDonate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDonate.Controls.Add(Me.picDonate)
        Me.pnlDonate.Controls.Add(Me.lblDonate)
        Me.pnlDonate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnlDonate.Location = New System.Drawing.Point(5, 237)
        Me.pnlDonate.Name = "pnlDonate"
        Me.pnlDonate.Size = New System.Drawing.Size(347, 51)
        Me.pnlDonate.TabIndex = 26
        '
        'picDonate
        '
        Me.picDonate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picDonate.Image = Global.RallaLin.My.Resources.Resources.paypal_logo
        Me.picDonate.Location = New System.Drawing.Point(3, 3)
        Me.picDonate.Name = "picDonate"
        Me.picDonate.Size = New System.Drawing.Size(100, 43)
        Me.picDonate.TabIndex = 27
        Me.picDonate.TabStop = False
        '
        'picLogo
        '
        Me.picLogo.Image = Global.RallaLin.My.Resources.Resources.rallalin_small_1
        Me.picLogo.Location = New System.Drawing.Point(15, 12)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(260, 58)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLogo.TabIndex = 16
        Me.picLogo.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(261, 26)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(75, 135)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        '
        'frmInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 349)
        Me.Controls.Add(Me.pnlDonate)
        Me.Controls.Add(Me.cmdReleaseNotes)
        Me.Controls.Add(Me.cmdLicense)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.txtHomepage)
        Me.Controls.Add(Me.picLogo)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInfo"
        Me.Tag = "32"
        Me.Text = "Info"
        Me.pnlDonate.ResumeLayout(False)
        CType(Me.picDonate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtHomepage As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents cmdLicense As System.Windows.Forms.Button
    Friend WithEvents cmdReleaseNotes As System.Windows.Forms.Button
    Friend WithEvents lblDonate As System.Windows.Forms.Label
    Friend WithEvents pnlDonate As System.Windows.Forms.Panel
    Friend WithEvents picDonate As System.Windows.Forms.PictureBox
End Class
