<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLineDropDownWindow
    Inherits RallaLin.frmDropDownWindow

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
        Me.UctlLineButton1 = New uctlLineButton
        Me.UctlLineButton2 = New uctlLineButton
        Me.UctlLineButton4 = New uctlLineButton
        Me.UctlLineButton3 = New uctlLineButton
        Me.UctlLineButton5 = New uctlLineButton
        Me.UctlLineButton6 = New uctlLineButton
        Me.UctlLineButton7 = New uctlLineButton
        Me.UctlLineButton8 = New uctlLineButton
        Me.UctlLineButton9 = New uctlLineButton
        Me.UctlLineButton10 = New uctlLineButton
        Me.UctlLineButton11 = New uctlLineButton
        Me.UctlLineButton12 = New uctlLineButton
        Me.SuspendLayout()
        '
        'UctlLineButton1
        '
        Me.UctlLineButton1.AutoSelect = False
        Me.UctlLineButton1.ButtonText = Nothing
        Me.UctlLineButton1.ImageIndex = -1
        Me.UctlLineButton1.ImageList = Nothing
        Me.UctlLineButton1.LineWidth = 1
        Me.UctlLineButton1.Location = New System.Drawing.Point(5, 27)
        Me.UctlLineButton1.Name = "UctlLineButton1"
        Me.UctlLineButton1.Selected = False
        Me.UctlLineButton1.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineButton1.TabIndex = 0
        '
        'UctlLineButton2
        '
        Me.UctlLineButton2.AutoSelect = False
        Me.UctlLineButton2.ButtonText = Nothing
        Me.UctlLineButton2.ImageIndex = -1
        Me.UctlLineButton2.ImageList = Nothing
        Me.UctlLineButton2.LineWidth = 2
        Me.UctlLineButton2.Location = New System.Drawing.Point(5, 47)
        Me.UctlLineButton2.Name = "UctlLineButton2"
        Me.UctlLineButton2.Selected = False
        Me.UctlLineButton2.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineButton2.TabIndex = 1
        '
        'UctlLineButton4
        '
        Me.UctlLineButton4.AutoSelect = False
        Me.UctlLineButton4.ButtonText = Nothing
        Me.UctlLineButton4.ImageIndex = -1
        Me.UctlLineButton4.ImageList = Nothing
        Me.UctlLineButton4.LineWidth = 3
        Me.UctlLineButton4.Location = New System.Drawing.Point(5, 67)
        Me.UctlLineButton4.Name = "UctlLineButton4"
        Me.UctlLineButton4.Selected = False
        Me.UctlLineButton4.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineButton4.TabIndex = 3
        '
        'UctlLineButton3
        '
        Me.UctlLineButton3.AutoSelect = False
        Me.UctlLineButton3.ButtonText = Nothing
        Me.UctlLineButton3.ImageIndex = -1
        Me.UctlLineButton3.ImageList = Nothing
        Me.UctlLineButton3.LineWidth = 6
        Me.UctlLineButton3.Location = New System.Drawing.Point(5, 127)
        Me.UctlLineButton3.Name = "UctlLineButton3"
        Me.UctlLineButton3.Selected = False
        Me.UctlLineButton3.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineButton3.TabIndex = 6
        '
        'UctlLineButton5
        '
        Me.UctlLineButton5.AutoSelect = False
        Me.UctlLineButton5.ButtonText = Nothing
        Me.UctlLineButton5.ImageIndex = -1
        Me.UctlLineButton5.ImageList = Nothing
        Me.UctlLineButton5.LineWidth = 5
        Me.UctlLineButton5.Location = New System.Drawing.Point(5, 107)
        Me.UctlLineButton5.Name = "UctlLineButton5"
        Me.UctlLineButton5.Selected = False
        Me.UctlLineButton5.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineButton5.TabIndex = 5
        '
        'UctlLineButton6
        '
        Me.UctlLineButton6.AutoSelect = False
        Me.UctlLineButton6.ButtonText = Nothing
        Me.UctlLineButton6.ImageIndex = -1
        Me.UctlLineButton6.ImageList = Nothing
        Me.UctlLineButton6.LineWidth = 4
        Me.UctlLineButton6.Location = New System.Drawing.Point(5, 87)
        Me.UctlLineButton6.Name = "UctlLineButton6"
        Me.UctlLineButton6.Selected = False
        Me.UctlLineButton6.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineButton6.TabIndex = 4
        '
        'UctlLineButton7
        '
        Me.UctlLineButton7.AutoSelect = False
        Me.UctlLineButton7.ButtonText = Nothing
        Me.UctlLineButton7.ImageIndex = -1
        Me.UctlLineButton7.ImageList = Nothing
        Me.UctlLineButton7.LineWidth = 12
        Me.UctlLineButton7.Location = New System.Drawing.Point(5, 247)
        Me.UctlLineButton7.Name = "UctlLineButton7"
        Me.UctlLineButton7.Selected = False
        Me.UctlLineButton7.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineButton7.TabIndex = 12
        '
        'UctlLineButton8
        '
        Me.UctlLineButton8.AutoSelect = False
        Me.UctlLineButton8.ButtonText = Nothing
        Me.UctlLineButton8.ImageIndex = -1
        Me.UctlLineButton8.ImageList = Nothing
        Me.UctlLineButton8.LineWidth = 11
        Me.UctlLineButton8.Location = New System.Drawing.Point(5, 227)
        Me.UctlLineButton8.Name = "UctlLineButton8"
        Me.UctlLineButton8.Selected = False
        Me.UctlLineButton8.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineButton8.TabIndex = 11
        '
        'UctlLineButton9
        '
        Me.UctlLineButton9.AutoSelect = False
        Me.UctlLineButton9.ButtonText = Nothing
        Me.UctlLineButton9.ImageIndex = -1
        Me.UctlLineButton9.ImageList = Nothing
        Me.UctlLineButton9.LineWidth = 10
        Me.UctlLineButton9.Location = New System.Drawing.Point(5, 207)
        Me.UctlLineButton9.Name = "UctlLineButton9"
        Me.UctlLineButton9.Selected = False
        Me.UctlLineButton9.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineButton9.TabIndex = 10
        '
        'UctlLineButton10
        '
        Me.UctlLineButton10.AutoSelect = False
        Me.UctlLineButton10.ButtonText = Nothing
        Me.UctlLineButton10.ImageIndex = -1
        Me.UctlLineButton10.ImageList = Nothing
        Me.UctlLineButton10.LineWidth = 9
        Me.UctlLineButton10.Location = New System.Drawing.Point(5, 187)
        Me.UctlLineButton10.Name = "UctlLineButton10"
        Me.UctlLineButton10.Selected = False
        Me.UctlLineButton10.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineButton10.TabIndex = 9
        '
        'UctlLineButton11
        '
        Me.UctlLineButton11.AutoSelect = False
        Me.UctlLineButton11.ButtonText = Nothing
        Me.UctlLineButton11.ImageIndex = -1
        Me.UctlLineButton11.ImageList = Nothing
        Me.UctlLineButton11.LineWidth = 8
        Me.UctlLineButton11.Location = New System.Drawing.Point(5, 167)
        Me.UctlLineButton11.Name = "UctlLineButton11"
        Me.UctlLineButton11.Selected = False
        Me.UctlLineButton11.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineButton11.TabIndex = 8
        '
        'UctlLineButton12
        '
        Me.UctlLineButton12.AutoSelect = False
        Me.UctlLineButton12.ButtonText = Nothing
        Me.UctlLineButton12.ImageIndex = -1
        Me.UctlLineButton12.ImageList = Nothing
        Me.UctlLineButton12.LineWidth = 7
        Me.UctlLineButton12.Location = New System.Drawing.Point(5, 147)
        Me.UctlLineButton12.Name = "UctlLineButton12"
        Me.UctlLineButton12.Selected = False
        Me.UctlLineButton12.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineButton12.TabIndex = 7
        '
        'frmLineDropDownWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(154, 272)
        Me.Controls.Add(Me.UctlLineButton7)
        Me.Controls.Add(Me.UctlLineButton8)
        Me.Controls.Add(Me.UctlLineButton9)
        Me.Controls.Add(Me.UctlLineButton10)
        Me.Controls.Add(Me.UctlLineButton11)
        Me.Controls.Add(Me.UctlLineButton12)
        Me.Controls.Add(Me.UctlLineButton3)
        Me.Controls.Add(Me.UctlLineButton5)
        Me.Controls.Add(Me.UctlLineButton6)
        Me.Controls.Add(Me.UctlLineButton4)
        Me.Controls.Add(Me.UctlLineButton2)
        Me.Controls.Add(Me.UctlLineButton1)
        Me.Name = "frmLineDropDownWindow"
        Me.Text = "frmLineDropDownWindow"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UctlLineButton1 As RallaLin.uctlLineButton
    Friend WithEvents UctlLineButton2 As RallaLin.uctlLineButton
    Friend WithEvents UctlLineButton4 As RallaLin.uctlLineButton
    Friend WithEvents UctlLineButton3 As RallaLin.uctlLineButton
    Friend WithEvents UctlLineButton5 As RallaLin.uctlLineButton
    Friend WithEvents UctlLineButton6 As RallaLin.uctlLineButton
    Friend WithEvents UctlLineButton7 As RallaLin.uctlLineButton
    Friend WithEvents UctlLineButton8 As RallaLin.uctlLineButton
    Friend WithEvents UctlLineButton9 As RallaLin.uctlLineButton
    Friend WithEvents UctlLineButton10 As RallaLin.uctlLineButton
    Friend WithEvents UctlLineButton11 As RallaLin.uctlLineButton
    Friend WithEvents UctlLineButton12 As RallaLin.uctlLineButton
End Class
