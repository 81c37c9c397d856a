<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmLineStyleExtDropDownWindow
    Inherits RallaLin.frmDropDownWindow

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.UctlLineStyleButton1 = New RallaLin.uctlLineStyleButton()
        Me.UctlLineStyleButton2 = New RallaLin.uctlLineStyleButton()
        Me.UctlLineStyleButton3 = New RallaLin.uctlLineStyleButton()
        Me.UctlLineStyleButton4 = New RallaLin.uctlLineStyleButton()
        Me.UctlLineStyleButton6 = New RallaLin.uctlLineStyleButton()
        Me.UctlLineStyleButton0 = New RallaLin.uctlLineStyleButton()
        Me.SuspendLayout()
        '
        'UctlLineStyleButton1
        '
        Me.UctlLineStyleButton1.AutoSelect = False
        Me.UctlLineStyleButton1.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlLineStyleButton1.ButtonText = Nothing
        Me.UctlLineStyleButton1.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlLineStyleButton1.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlLineStyleButton1.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlLineStyleButton1.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlLineStyleButton1.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlLineStyleButton1.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlLineStyleButton1.ImageIndex = -1
        Me.UctlLineStyleButton1.ImageIndexMouseDown = -1
        Me.UctlLineStyleButton1.ImageIndexMouseOver = -1
        Me.UctlLineStyleButton1.ImageList = Nothing
        Me.UctlLineStyleButton1.LineStyle = RallaLin.enumLineStyle.[Solid]
        Me.UctlLineStyleButton1.Location = New System.Drawing.Point(5, 47)
        Me.UctlLineStyleButton1.Name = "UctlLineStyleButton1"
        Me.UctlLineStyleButton1.Selected = False
        Me.UctlLineStyleButton1.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineStyleButton1.TabIndex = 0
        '
        'UctlLineStyleButton2
        '
        Me.UctlLineStyleButton2.AutoSelect = False
        Me.UctlLineStyleButton2.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlLineStyleButton2.ButtonText = Nothing
        Me.UctlLineStyleButton2.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlLineStyleButton2.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlLineStyleButton2.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlLineStyleButton2.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlLineStyleButton2.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlLineStyleButton2.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlLineStyleButton2.ImageIndex = -1
        Me.UctlLineStyleButton2.ImageIndexMouseDown = -1
        Me.UctlLineStyleButton2.ImageIndexMouseOver = -1
        Me.UctlLineStyleButton2.ImageList = Nothing
        Me.UctlLineStyleButton2.LineStyle = RallaLin.enumLineStyle.Dash
        Me.UctlLineStyleButton2.Location = New System.Drawing.Point(5, 67)
        Me.UctlLineStyleButton2.Name = "UctlLineStyleButton2"
        Me.UctlLineStyleButton2.Selected = False
        Me.UctlLineStyleButton2.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineStyleButton2.TabIndex = 1
        '
        'UctlLineStyleButton3
        '
        Me.UctlLineStyleButton3.AutoSelect = False
        Me.UctlLineStyleButton3.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlLineStyleButton3.ButtonText = Nothing
        Me.UctlLineStyleButton3.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlLineStyleButton3.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlLineStyleButton3.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlLineStyleButton3.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlLineStyleButton3.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlLineStyleButton3.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlLineStyleButton3.ImageIndex = -1
        Me.UctlLineStyleButton3.ImageIndexMouseDown = -1
        Me.UctlLineStyleButton3.ImageIndexMouseOver = -1
        Me.UctlLineStyleButton3.ImageList = Nothing
        Me.UctlLineStyleButton3.LineStyle = RallaLin.enumLineStyle.DashDot
        Me.UctlLineStyleButton3.Location = New System.Drawing.Point(5, 107)
        Me.UctlLineStyleButton3.Name = "UctlLineStyleButton3"
        Me.UctlLineStyleButton3.Selected = False
        Me.UctlLineStyleButton3.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineStyleButton3.TabIndex = 3
        '
        'UctlLineStyleButton4
        '
        Me.UctlLineStyleButton4.AutoSelect = False
        Me.UctlLineStyleButton4.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlLineStyleButton4.ButtonText = Nothing
        Me.UctlLineStyleButton4.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlLineStyleButton4.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlLineStyleButton4.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlLineStyleButton4.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlLineStyleButton4.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlLineStyleButton4.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlLineStyleButton4.ImageIndex = -1
        Me.UctlLineStyleButton4.ImageIndexMouseDown = -1
        Me.UctlLineStyleButton4.ImageIndexMouseOver = -1
        Me.UctlLineStyleButton4.ImageList = Nothing
        Me.UctlLineStyleButton4.LineStyle = RallaLin.enumLineStyle.Dot
        Me.UctlLineStyleButton4.Location = New System.Drawing.Point(5, 87)
        Me.UctlLineStyleButton4.Name = "UctlLineStyleButton4"
        Me.UctlLineStyleButton4.Selected = False
        Me.UctlLineStyleButton4.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineStyleButton4.TabIndex = 2
        '
        'UctlLineStyleButton6
        '
        Me.UctlLineStyleButton6.AutoSelect = False
        Me.UctlLineStyleButton6.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlLineStyleButton6.ButtonText = Nothing
        Me.UctlLineStyleButton6.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlLineStyleButton6.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlLineStyleButton6.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlLineStyleButton6.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlLineStyleButton6.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlLineStyleButton6.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlLineStyleButton6.ImageIndex = -1
        Me.UctlLineStyleButton6.ImageIndexMouseDown = -1
        Me.UctlLineStyleButton6.ImageIndexMouseOver = -1
        Me.UctlLineStyleButton6.ImageList = Nothing
        Me.UctlLineStyleButton6.LineStyle = RallaLin.enumLineStyle.DashDotDot
        Me.UctlLineStyleButton6.Location = New System.Drawing.Point(5, 127)
        Me.UctlLineStyleButton6.Name = "UctlLineStyleButton6"
        Me.UctlLineStyleButton6.Selected = False
        Me.UctlLineStyleButton6.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineStyleButton6.TabIndex = 4
        '
        'UctlLineStyleButton0
        '
        Me.UctlLineStyleButton0.AutoSelect = False
        Me.UctlLineStyleButton0.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlLineStyleButton0.ButtonText = Nothing
        Me.UctlLineStyleButton0.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlLineStyleButton0.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlLineStyleButton0.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlLineStyleButton0.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlLineStyleButton0.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlLineStyleButton0.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlLineStyleButton0.ImageIndex = -1
        Me.UctlLineStyleButton0.ImageIndexMouseDown = -1
        Me.UctlLineStyleButton0.ImageIndexMouseOver = -1
        Me.UctlLineStyleButton0.ImageList = Nothing
        Me.UctlLineStyleButton0.LineStyle = RallaLin.enumLineStyle.None
        Me.UctlLineStyleButton0.Location = New System.Drawing.Point(5, 27)
        Me.UctlLineStyleButton0.Name = "UctlLineStyleButton0"
        Me.UctlLineStyleButton0.Selected = False
        Me.UctlLineStyleButton0.Size = New System.Drawing.Size(144, 20)
        Me.UctlLineStyleButton0.TabIndex = 5
        '
        'frmLineStyleExtDropDownWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(154, 152)
        Me.Controls.Add(Me.UctlLineStyleButton0)
        Me.Controls.Add(Me.UctlLineStyleButton6)
        Me.Controls.Add(Me.UctlLineStyleButton3)
        Me.Controls.Add(Me.UctlLineStyleButton4)
        Me.Controls.Add(Me.UctlLineStyleButton2)
        Me.Controls.Add(Me.UctlLineStyleButton1)
        Me.Name = "frmLineStyleExtDropDownWindow"
        Me.Text = "frmLineStyleDropDownWindow"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UctlLineStyleButton1 As RallaLin.uctlLineStyleButton
    Friend WithEvents UctlLineStyleButton2 As RallaLin.uctlLineStyleButton
    Friend WithEvents UctlLineStyleButton3 As RallaLin.uctlLineStyleButton
    Friend WithEvents UctlLineStyleButton4 As RallaLin.uctlLineStyleButton
    Friend WithEvents UctlLineStyleButton6 As RallaLin.uctlLineStyleButton
    Friend WithEvents UctlLineStyleButton0 As RallaLin.uctlLineStyleButton
End Class
