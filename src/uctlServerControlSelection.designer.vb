<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlServerControlSelection
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            If Not IsNothing(mfrmSendProgress) Then
                mfrmSendProgress.Dispose()
                mfrmSendProgress = Nothing
            End If
            If Not IsNothing(mobjTextFormat) Then
                mobjTextFormat.Dispose()
                mobjTextFormat = Nothing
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
        Me.cmbServer = New System.Windows.Forms.ComboBox
        Me.pnlServerControl = New System.Windows.Forms.Panel
        Me.cmdSettings = New System.Windows.Forms.Button
        Me.lblNoServerSelected = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.pnlServerControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbServer
        '
        Me.cmbServer.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmbServer.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cmbServer.DropDownHeight = 180
        Me.cmbServer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbServer.FormattingEnabled = True
        Me.cmbServer.IntegralHeight = False
        Me.cmbServer.Location = New System.Drawing.Point(0, 0)
        Me.cmbServer.MaxDropDownItems = 6
        Me.cmbServer.Name = "cmbServer"
        Me.cmbServer.Size = New System.Drawing.Size(169, 21)
        Me.cmbServer.TabIndex = 0
        '
        'pnlServerControl
        '
        Me.pnlServerControl.Controls.Add(Me.cmdSettings)
        Me.pnlServerControl.Controls.Add(Me.lblNoServerSelected)
        Me.pnlServerControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlServerControl.Location = New System.Drawing.Point(0, 31)
        Me.pnlServerControl.Name = "pnlServerControl"
        Me.pnlServerControl.Size = New System.Drawing.Size(169, 64)
        Me.pnlServerControl.TabIndex = 1
        '
        'cmdSettings
        '
        Me.cmdSettings.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSettings.Location = New System.Drawing.Point(0, 37)
        Me.cmdSettings.Name = "cmdSettings"
        Me.cmdSettings.Size = New System.Drawing.Size(169, 27)
        Me.cmdSettings.TabIndex = 1
        Me.cmdSettings.Tag = "57"
        Me.cmdSettings.Text = "Settings"
        Me.cmdSettings.UseVisualStyleBackColor = True
        '
        'lblNoServerSelected
        '
        Me.lblNoServerSelected.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNoServerSelected.ForeColor = System.Drawing.Color.Red
        Me.lblNoServerSelected.Location = New System.Drawing.Point(0, 3)
        Me.lblNoServerSelected.Name = "lblNoServerSelected"
        Me.lblNoServerSelected.Size = New System.Drawing.Size(169, 36)
        Me.lblNoServerSelected.TabIndex = 0
        Me.lblNoServerSelected.Tag = "123"
        Me.lblNoServerSelected.Text = "Set up a server in the Settings"
        Me.lblNoServerSelected.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 21)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(169, 10)
        Me.Panel1.TabIndex = 2
        '
        'uctlServerControlSelection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlServerControl)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmbServer)
        Me.Name = "uctlServerControlSelection"
        Me.Size = New System.Drawing.Size(169, 95)
        Me.pnlServerControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmbServer As System.Windows.Forms.ComboBox
    Friend WithEvents pnlServerControl As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblNoServerSelected As System.Windows.Forms.Label
    Friend WithEvents cmdSettings As System.Windows.Forms.Button

End Class
