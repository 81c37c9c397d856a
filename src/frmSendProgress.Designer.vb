<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSendProgress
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSendProgress))
        Me.lblMessage = New System.Windows.Forms.Label
        Me.picSend = New System.Windows.Forms.PictureBox
        Me.tmrAnimateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblServerName = New System.Windows.Forms.Label
        CType(Me.picSend, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(12, 120)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(328, 27)
        Me.lblMessage.TabIndex = 2
        Me.lblMessage.Text = "Message"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'picSend
        '
        Me.picSend.Image = CType(resources.GetObject("picSend.Image"), System.Drawing.Image)
        Me.picSend.Location = New System.Drawing.Point(6, 6)
        Me.picSend.Name = "picSend"
        Me.picSend.Size = New System.Drawing.Size(64, 64)
        Me.picSend.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSend.TabIndex = 3
        Me.picSend.TabStop = False
        '
        'tmrAnimateTimer
        '
        Me.tmrAnimateTimer.Interval = 50
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(328, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Tag = "124"
        Me.Label1.Text = "Sending to"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblServerName
        '
        Me.lblServerName.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblServerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblServerName.Location = New System.Drawing.Point(12, 95)
        Me.lblServerName.Name = "lblServerName"
        Me.lblServerName.Size = New System.Drawing.Size(328, 22)
        Me.lblServerName.TabIndex = 5
        Me.lblServerName.Text = "ServerName"
        Me.lblServerName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmSendProgress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(352, 150)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblServerName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.picSend)
        Me.Controls.Add(Me.lblMessage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSendProgress"
        Me.Text = "RallaLin"
        CType(Me.picSend, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents picSend As System.Windows.Forms.PictureBox
    Friend WithEvents tmrAnimateTimer As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblServerName As System.Windows.Forms.Label
End Class
