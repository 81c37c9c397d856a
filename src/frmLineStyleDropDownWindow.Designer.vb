<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLineStyleDropDownWindow
    Inherits RallaLin.frmDropDownWindow

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Me.UctlLineStyleButton1 = New RallaLin.uctlLineStyleButton
        Me.UctlLineStyleButton2 = New RallaLin.uctlLineStyleButton
        Me.UctlLineStyleButton3 = New RallaLin.uctlLineStyleButton
        Me.UctlLineStyleButton4 = New RallaLin.uctlLineStyleButton
        Me.UctlLineStyleButton6 = New RallaLin.uctlLineStyleButton
        Me.SuspendLayout()
        '
        'UctlLineStyleButton1
        '
        Me.UctlLineStyleButton1.AutoSelect = False
        Me.UctlLineStyleButton1.ButtonText = Nothing
        Me.UctlLineStyleButton1.ImageIndex = -1
        Me.UctlLineStyleButton1.ImageList = Nothing
        Me.UctlLineStyleButton1.LineStyle = RallaLin.enumLineStyle.Solid
        Me.UctlLineStyleButton1.Location = New System.Drawing.Point(5, 27)
        Me.UctlLineStyleButton1.Name = "UctlLineStyleButton1"
        Me.UctlLineStyleButton1.Selected = False
        Me.UctlLineStyleButton1.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineStyleButton1.TabIndex = 0
        '
        'UctlLineStyleButton2
        '
        Me.UctlLineStyleButton2.AutoSelect = False
        Me.UctlLineStyleButton2.ButtonText = Nothing
        Me.UctlLineStyleButton2.ImageIndex = -1
        Me.UctlLineStyleButton2.ImageList = Nothing
        Me.UctlLineStyleButton2.LineStyle = RallaLin.enumLineStyle.Dash
        Me.UctlLineStyleButton2.Location = New System.Drawing.Point(5, 47)
        Me.UctlLineStyleButton2.Name = "UctlLineStyleButton2"
        Me.UctlLineStyleButton2.Selected = False
        Me.UctlLineStyleButton2.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineStyleButton2.TabIndex = 1
        '
        'UctlLineStyleButton3
        '
        Me.UctlLineStyleButton3.AutoSelect = False
        Me.UctlLineStyleButton3.ButtonText = Nothing
        Me.UctlLineStyleButton3.ImageIndex = -1
        Me.UctlLineStyleButton3.ImageList = Nothing
        Me.UctlLineStyleButton3.LineStyle = RallaLin.enumLineStyle.DashDot
        Me.UctlLineStyleButton3.Location = New System.Drawing.Point(5, 87)
        Me.UctlLineStyleButton3.Name = "UctlLineStyleButton3"
        Me.UctlLineStyleButton3.Selected = False
        Me.UctlLineStyleButton3.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineStyleButton3.TabIndex = 3
        '
        'UctlLineStyleButton4
        '
        Me.UctlLineStyleButton4.AutoSelect = False
        Me.UctlLineStyleButton4.ButtonText = Nothing
        Me.UctlLineStyleButton4.ImageIndex = -1
        Me.UctlLineStyleButton4.ImageList = Nothing
        Me.UctlLineStyleButton4.LineStyle = RallaLin.enumLineStyle.Dot
        Me.UctlLineStyleButton4.Location = New System.Drawing.Point(5, 67)
        Me.UctlLineStyleButton4.Name = "UctlLineStyleButton4"
        Me.UctlLineStyleButton4.Selected = False
        Me.UctlLineStyleButton4.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineStyleButton4.TabIndex = 2
        '
        'UctlLineStyleButton6
        '
        Me.UctlLineStyleButton6.AutoSelect = False
        Me.UctlLineStyleButton6.ButtonText = Nothing
        Me.UctlLineStyleButton6.ImageIndex = -1
        Me.UctlLineStyleButton6.ImageList = Nothing
        Me.UctlLineStyleButton6.LineStyle = RallaLin.enumLineStyle.DashDotDot
        Me.UctlLineStyleButton6.Location = New System.Drawing.Point(5, 107)
        Me.UctlLineStyleButton6.Name = "UctlLineStyleButton6"
        Me.UctlLineStyleButton6.Selected = False
        Me.UctlLineStyleButton6.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineStyleButton6.TabIndex = 4
        '
        'frmLineStyleDropDownWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(154, 132)
        Me.Controls.Add(Me.UctlLineStyleButton6)
        Me.Controls.Add(Me.UctlLineStyleButton3)
        Me.Controls.Add(Me.UctlLineStyleButton4)
        Me.Controls.Add(Me.UctlLineStyleButton2)
        Me.Controls.Add(Me.UctlLineStyleButton1)
        Me.Name = "frmLineStyleDropDownWindow"
        Me.Text = "frmLineStyleDropDownWindow"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UctlLineStyleButton1 As uctlLineStyleButton
    Friend WithEvents UctlLineStyleButton2 As uctlLineStyleButton
    Friend WithEvents UctlLineStyleButton3 As uctlLineStyleButton
    Friend WithEvents UctlLineStyleButton4 As uctlLineStyleButton
    Friend WithEvents UctlLineStyleButton6 As uctlLineStyleButton

End Class
