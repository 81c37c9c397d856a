<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColorDropDownWindow
    Inherits RallaLin.frmDropDownWindow

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            For Each c As Control In Me.Controls
                If TypeOf c Is uctlColorButton Then
                    RemoveHandler c.Click, AddressOf Color_Click
                    RemoveHandler c.MouseEnter, AddressOf Color_MouseEnter
                    RemoveHandler c.MouseLeave, AddressOf Color_MouseLeave
                End If
            Next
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmColorDropDownWindow))
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.UctlColorButton1 = New uctlColorButton
        Me.UctlColorButton2 = New uctlColorButton
        Me.UctlColorButton3 = New uctlColorButton
        Me.UctlColorButton4 = New uctlColorButton
        Me.UctlColorButton5 = New uctlColorButton
        Me.UctlColorButton6 = New uctlColorButton
        Me.UctlColorButton7 = New uctlColorButton
        Me.UctlColorButton8 = New uctlColorButton
        Me.UctlColorButton9 = New uctlColorButton
        Me.UctlColorButton10 = New uctlColorButton
        Me.UctlColorButton11 = New uctlColorButton
        Me.UctlColorButton12 = New uctlColorButton
        Me.UctlColorButton13 = New uctlColorButton
        Me.UctlColorButton14 = New uctlColorButton
        Me.UctlColorButton15 = New uctlColorButton
        Me.UctlColorButton16 = New uctlColorButton
        Me.UctlColorButton17 = New uctlColorButton
        Me.UctlColorButton18 = New uctlColorButton
        Me.UctlColorButton19 = New uctlColorButton
        Me.UctlColorButton20 = New uctlColorButton
        Me.UctlColorButton21 = New uctlColorButton
        Me.UctlColorButton22 = New uctlColorButton
        Me.UctlColorButton23 = New uctlColorButton
        Me.UctlColorButton24 = New uctlColorButton
        Me.UctlColorButton25 = New uctlColorButton
        Me.UctlColorButton26 = New uctlColorButton
        Me.UctlColorButton27 = New uctlColorButton
        Me.UctlColorButton28 = New uctlColorButton
        Me.UctlColorButton29 = New uctlColorButton
        Me.UctlColorButton30 = New uctlColorButton
        Me.UctlColorButton31 = New uctlColorButton
        Me.UctlColorButton32 = New uctlColorButton
        Me.UctlColorButton33 = New uctlColorButton
        Me.UctlColorButton34 = New uctlColorButton
        Me.UctlColorButton35 = New uctlColorButton
        Me.UctlColorButton36 = New uctlColorButton
        Me.UctlColorButton37 = New uctlColorButton
        Me.UctlColorButton38 = New uctlColorButton
        Me.UctlColorButton39 = New uctlColorButton
        Me.UctlColorButton40 = New uctlColorButton
        Me.UctlColorButton41 = New uctlColorButton
        Me.UctlColorButton42 = New uctlColorButton
        Me.UctlColorButton43 = New uctlColorButton
        Me.UctlColorButton44 = New uctlColorButton
        Me.UctlColorButton45 = New uctlColorButton
        Me.UctlColorButton46 = New uctlColorButton
        Me.UctlColorButton47 = New uctlColorButton
        Me.UctlColorButton48 = New uctlColorButton
        Me.uctlSpecialColor = New uctlButton
        Me.cmdColorPicker = New uctlButton
        Me.ImageList16 = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'ColorDialog1
        '
        '
        'UctlColorButton1
        '
        Me.UctlColorButton1.AutoSelect = False
        Me.UctlColorButton1.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton1.ButtonText = Nothing
        Me.UctlColorButton1.Color = System.Drawing.Color.White
        Me.UctlColorButton1.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton1.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton1.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton1.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton1.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton1.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton1.ImageIndex = -1
        Me.UctlColorButton1.ImageIndexMouseDown = -1
        Me.UctlColorButton1.ImageIndexMouseOver = -1
        Me.UctlColorButton1.ImageList = Nothing
        Me.UctlColorButton1.Location = New System.Drawing.Point(5, 28)
        Me.UctlColorButton1.Name = "UctlColorButton1"
        Me.UctlColorButton1.Selected = False
        Me.UctlColorButton1.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton1.TabIndex = 0
        '
        'UctlColorButton2
        '
        Me.UctlColorButton2.AutoSelect = False
        Me.UctlColorButton2.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton2.ButtonText = Nothing
        Me.UctlColorButton2.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UctlColorButton2.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton2.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton2.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton2.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton2.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton2.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton2.ImageIndex = -1
        Me.UctlColorButton2.ImageIndexMouseDown = -1
        Me.UctlColorButton2.ImageIndexMouseOver = -1
        Me.UctlColorButton2.ImageList = Nothing
        Me.UctlColorButton2.Location = New System.Drawing.Point(23, 28)
        Me.UctlColorButton2.Name = "UctlColorButton2"
        Me.UctlColorButton2.Selected = False
        Me.UctlColorButton2.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton2.TabIndex = 1
        '
        'UctlColorButton3
        '
        Me.UctlColorButton3.AutoSelect = False
        Me.UctlColorButton3.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton3.ButtonText = Nothing
        Me.UctlColorButton3.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UctlColorButton3.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton3.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton3.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton3.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton3.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton3.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton3.ImageIndex = -1
        Me.UctlColorButton3.ImageIndexMouseDown = -1
        Me.UctlColorButton3.ImageIndexMouseOver = -1
        Me.UctlColorButton3.ImageList = Nothing
        Me.UctlColorButton3.Location = New System.Drawing.Point(23, 46)
        Me.UctlColorButton3.Name = "UctlColorButton3"
        Me.UctlColorButton3.Selected = False
        Me.UctlColorButton3.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton3.TabIndex = 3
        '
        'UctlColorButton4
        '
        Me.UctlColorButton4.AutoSelect = False
        Me.UctlColorButton4.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton4.ButtonText = Nothing
        Me.UctlColorButton4.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UctlColorButton4.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton4.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton4.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton4.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton4.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton4.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton4.ImageIndex = -1
        Me.UctlColorButton4.ImageIndexMouseDown = -1
        Me.UctlColorButton4.ImageIndexMouseOver = -1
        Me.UctlColorButton4.ImageList = Nothing
        Me.UctlColorButton4.Location = New System.Drawing.Point(5, 46)
        Me.UctlColorButton4.Name = "UctlColorButton4"
        Me.UctlColorButton4.Selected = False
        Me.UctlColorButton4.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton4.TabIndex = 2
        '
        'UctlColorButton5
        '
        Me.UctlColorButton5.AutoSelect = False
        Me.UctlColorButton5.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton5.ButtonText = Nothing
        Me.UctlColorButton5.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UctlColorButton5.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton5.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton5.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton5.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton5.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton5.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton5.ImageIndex = -1
        Me.UctlColorButton5.ImageIndexMouseDown = -1
        Me.UctlColorButton5.ImageIndexMouseOver = -1
        Me.UctlColorButton5.ImageList = Nothing
        Me.UctlColorButton5.Location = New System.Drawing.Point(59, 46)
        Me.UctlColorButton5.Name = "UctlColorButton5"
        Me.UctlColorButton5.Selected = False
        Me.UctlColorButton5.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton5.TabIndex = 7
        '
        'UctlColorButton6
        '
        Me.UctlColorButton6.AutoSelect = False
        Me.UctlColorButton6.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton6.ButtonText = Nothing
        Me.UctlColorButton6.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UctlColorButton6.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton6.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton6.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton6.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton6.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton6.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton6.ImageIndex = -1
        Me.UctlColorButton6.ImageIndexMouseDown = -1
        Me.UctlColorButton6.ImageIndexMouseOver = -1
        Me.UctlColorButton6.ImageList = Nothing
        Me.UctlColorButton6.Location = New System.Drawing.Point(41, 46)
        Me.UctlColorButton6.Name = "UctlColorButton6"
        Me.UctlColorButton6.Selected = False
        Me.UctlColorButton6.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton6.TabIndex = 6
        '
        'UctlColorButton7
        '
        Me.UctlColorButton7.AutoSelect = False
        Me.UctlColorButton7.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton7.ButtonText = Nothing
        Me.UctlColorButton7.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UctlColorButton7.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton7.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton7.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton7.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton7.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton7.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton7.ImageIndex = -1
        Me.UctlColorButton7.ImageIndexMouseDown = -1
        Me.UctlColorButton7.ImageIndexMouseOver = -1
        Me.UctlColorButton7.ImageList = Nothing
        Me.UctlColorButton7.Location = New System.Drawing.Point(59, 28)
        Me.UctlColorButton7.Name = "UctlColorButton7"
        Me.UctlColorButton7.Selected = False
        Me.UctlColorButton7.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton7.TabIndex = 5
        '
        'UctlColorButton8
        '
        Me.UctlColorButton8.AutoSelect = False
        Me.UctlColorButton8.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton8.ButtonText = Nothing
        Me.UctlColorButton8.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UctlColorButton8.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton8.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton8.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton8.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton8.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton8.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton8.ImageIndex = -1
        Me.UctlColorButton8.ImageIndexMouseDown = -1
        Me.UctlColorButton8.ImageIndexMouseOver = -1
        Me.UctlColorButton8.ImageList = Nothing
        Me.UctlColorButton8.Location = New System.Drawing.Point(41, 28)
        Me.UctlColorButton8.Name = "UctlColorButton8"
        Me.UctlColorButton8.Selected = False
        Me.UctlColorButton8.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton8.TabIndex = 4
        '
        'UctlColorButton9
        '
        Me.UctlColorButton9.AutoSelect = False
        Me.UctlColorButton9.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton9.ButtonText = Nothing
        Me.UctlColorButton9.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton9.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton9.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton9.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton9.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton9.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton9.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton9.ImageIndex = -1
        Me.UctlColorButton9.ImageIndexMouseDown = -1
        Me.UctlColorButton9.ImageIndexMouseOver = -1
        Me.UctlColorButton9.ImageList = Nothing
        Me.UctlColorButton9.Location = New System.Drawing.Point(95, 46)
        Me.UctlColorButton9.Name = "UctlColorButton9"
        Me.UctlColorButton9.Selected = False
        Me.UctlColorButton9.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton9.TabIndex = 11
        '
        'UctlColorButton10
        '
        Me.UctlColorButton10.AutoSelect = False
        Me.UctlColorButton10.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton10.ButtonText = Nothing
        Me.UctlColorButton10.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UctlColorButton10.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton10.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton10.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton10.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton10.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton10.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton10.ImageIndex = -1
        Me.UctlColorButton10.ImageIndexMouseDown = -1
        Me.UctlColorButton10.ImageIndexMouseOver = -1
        Me.UctlColorButton10.ImageList = Nothing
        Me.UctlColorButton10.Location = New System.Drawing.Point(77, 46)
        Me.UctlColorButton10.Name = "UctlColorButton10"
        Me.UctlColorButton10.Selected = False
        Me.UctlColorButton10.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton10.TabIndex = 10
        '
        'UctlColorButton11
        '
        Me.UctlColorButton11.AutoSelect = False
        Me.UctlColorButton11.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton11.ButtonText = Nothing
        Me.UctlColorButton11.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton11.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton11.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton11.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton11.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton11.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton11.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton11.ImageIndex = -1
        Me.UctlColorButton11.ImageIndexMouseDown = -1
        Me.UctlColorButton11.ImageIndexMouseOver = -1
        Me.UctlColorButton11.ImageList = Nothing
        Me.UctlColorButton11.Location = New System.Drawing.Point(95, 28)
        Me.UctlColorButton11.Name = "UctlColorButton11"
        Me.UctlColorButton11.Selected = False
        Me.UctlColorButton11.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton11.TabIndex = 9
        '
        'UctlColorButton12
        '
        Me.UctlColorButton12.AutoSelect = False
        Me.UctlColorButton12.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton12.ButtonText = Nothing
        Me.UctlColorButton12.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UctlColorButton12.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton12.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton12.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton12.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton12.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton12.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton12.ImageIndex = -1
        Me.UctlColorButton12.ImageIndexMouseDown = -1
        Me.UctlColorButton12.ImageIndexMouseOver = -1
        Me.UctlColorButton12.ImageList = Nothing
        Me.UctlColorButton12.Location = New System.Drawing.Point(77, 28)
        Me.UctlColorButton12.Name = "UctlColorButton12"
        Me.UctlColorButton12.Selected = False
        Me.UctlColorButton12.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton12.TabIndex = 8
        '
        'UctlColorButton13
        '
        Me.UctlColorButton13.AutoSelect = False
        Me.UctlColorButton13.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton13.ButtonText = Nothing
        Me.UctlColorButton13.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton13.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton13.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton13.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton13.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton13.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton13.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton13.ImageIndex = -1
        Me.UctlColorButton13.ImageIndexMouseDown = -1
        Me.UctlColorButton13.ImageIndexMouseOver = -1
        Me.UctlColorButton13.ImageList = Nothing
        Me.UctlColorButton13.Location = New System.Drawing.Point(131, 46)
        Me.UctlColorButton13.Name = "UctlColorButton13"
        Me.UctlColorButton13.Selected = False
        Me.UctlColorButton13.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton13.TabIndex = 15
        '
        'UctlColorButton14
        '
        Me.UctlColorButton14.AutoSelect = False
        Me.UctlColorButton14.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton14.ButtonText = Nothing
        Me.UctlColorButton14.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton14.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton14.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton14.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton14.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton14.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton14.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton14.ImageIndex = -1
        Me.UctlColorButton14.ImageIndexMouseDown = -1
        Me.UctlColorButton14.ImageIndexMouseOver = -1
        Me.UctlColorButton14.ImageList = Nothing
        Me.UctlColorButton14.Location = New System.Drawing.Point(113, 46)
        Me.UctlColorButton14.Name = "UctlColorButton14"
        Me.UctlColorButton14.Selected = False
        Me.UctlColorButton14.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton14.TabIndex = 14
        '
        'UctlColorButton15
        '
        Me.UctlColorButton15.AutoSelect = False
        Me.UctlColorButton15.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton15.ButtonText = Nothing
        Me.UctlColorButton15.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton15.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton15.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton15.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton15.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton15.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton15.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton15.ImageIndex = -1
        Me.UctlColorButton15.ImageIndexMouseDown = -1
        Me.UctlColorButton15.ImageIndexMouseOver = -1
        Me.UctlColorButton15.ImageList = Nothing
        Me.UctlColorButton15.Location = New System.Drawing.Point(131, 28)
        Me.UctlColorButton15.Name = "UctlColorButton15"
        Me.UctlColorButton15.Selected = False
        Me.UctlColorButton15.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton15.TabIndex = 13
        '
        'UctlColorButton16
        '
        Me.UctlColorButton16.AutoSelect = False
        Me.UctlColorButton16.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton16.ButtonText = Nothing
        Me.UctlColorButton16.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton16.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton16.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton16.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton16.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton16.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton16.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton16.ImageIndex = -1
        Me.UctlColorButton16.ImageIndexMouseDown = -1
        Me.UctlColorButton16.ImageIndexMouseOver = -1
        Me.UctlColorButton16.ImageList = Nothing
        Me.UctlColorButton16.Location = New System.Drawing.Point(113, 28)
        Me.UctlColorButton16.Name = "UctlColorButton16"
        Me.UctlColorButton16.Selected = False
        Me.UctlColorButton16.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton16.TabIndex = 12
        '
        'UctlColorButton17
        '
        Me.UctlColorButton17.AutoSelect = False
        Me.UctlColorButton17.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton17.ButtonText = Nothing
        Me.UctlColorButton17.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UctlColorButton17.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton17.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton17.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton17.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton17.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton17.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton17.ImageIndex = -1
        Me.UctlColorButton17.ImageIndexMouseDown = -1
        Me.UctlColorButton17.ImageIndexMouseOver = -1
        Me.UctlColorButton17.ImageList = Nothing
        Me.UctlColorButton17.Location = New System.Drawing.Point(131, 82)
        Me.UctlColorButton17.Name = "UctlColorButton17"
        Me.UctlColorButton17.Selected = False
        Me.UctlColorButton17.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton17.TabIndex = 31
        '
        'UctlColorButton18
        '
        Me.UctlColorButton18.AutoSelect = False
        Me.UctlColorButton18.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton18.ButtonText = Nothing
        Me.UctlColorButton18.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UctlColorButton18.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton18.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton18.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton18.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton18.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton18.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton18.ImageIndex = -1
        Me.UctlColorButton18.ImageIndexMouseDown = -1
        Me.UctlColorButton18.ImageIndexMouseOver = -1
        Me.UctlColorButton18.ImageList = Nothing
        Me.UctlColorButton18.Location = New System.Drawing.Point(113, 82)
        Me.UctlColorButton18.Name = "UctlColorButton18"
        Me.UctlColorButton18.Selected = False
        Me.UctlColorButton18.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton18.TabIndex = 30
        '
        'UctlColorButton19
        '
        Me.UctlColorButton19.AutoSelect = False
        Me.UctlColorButton19.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton19.ButtonText = Nothing
        Me.UctlColorButton19.Color = System.Drawing.Color.Fuchsia
        Me.UctlColorButton19.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton19.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton19.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton19.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton19.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton19.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton19.ImageIndex = -1
        Me.UctlColorButton19.ImageIndexMouseDown = -1
        Me.UctlColorButton19.ImageIndexMouseOver = -1
        Me.UctlColorButton19.ImageList = Nothing
        Me.UctlColorButton19.Location = New System.Drawing.Point(131, 64)
        Me.UctlColorButton19.Name = "UctlColorButton19"
        Me.UctlColorButton19.Selected = False
        Me.UctlColorButton19.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton19.TabIndex = 29
        '
        'UctlColorButton20
        '
        Me.UctlColorButton20.AutoSelect = False
        Me.UctlColorButton20.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton20.ButtonText = Nothing
        Me.UctlColorButton20.Color = System.Drawing.Color.Blue
        Me.UctlColorButton20.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton20.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton20.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton20.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton20.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton20.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton20.ImageIndex = -1
        Me.UctlColorButton20.ImageIndexMouseDown = -1
        Me.UctlColorButton20.ImageIndexMouseOver = -1
        Me.UctlColorButton20.ImageList = Nothing
        Me.UctlColorButton20.Location = New System.Drawing.Point(113, 64)
        Me.UctlColorButton20.Name = "UctlColorButton20"
        Me.UctlColorButton20.Selected = False
        Me.UctlColorButton20.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton20.TabIndex = 28
        '
        'UctlColorButton21
        '
        Me.UctlColorButton21.AutoSelect = False
        Me.UctlColorButton21.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton21.ButtonText = Nothing
        Me.UctlColorButton21.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UctlColorButton21.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton21.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton21.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton21.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton21.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton21.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton21.ImageIndex = -1
        Me.UctlColorButton21.ImageIndexMouseDown = -1
        Me.UctlColorButton21.ImageIndexMouseOver = -1
        Me.UctlColorButton21.ImageList = Nothing
        Me.UctlColorButton21.Location = New System.Drawing.Point(95, 82)
        Me.UctlColorButton21.Name = "UctlColorButton21"
        Me.UctlColorButton21.Selected = False
        Me.UctlColorButton21.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton21.TabIndex = 27
        '
        'UctlColorButton22
        '
        Me.UctlColorButton22.AutoSelect = False
        Me.UctlColorButton22.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton22.ButtonText = Nothing
        Me.UctlColorButton22.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton22.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton22.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton22.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton22.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton22.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton22.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton22.ImageIndex = -1
        Me.UctlColorButton22.ImageIndexMouseDown = -1
        Me.UctlColorButton22.ImageIndexMouseOver = -1
        Me.UctlColorButton22.ImageList = Nothing
        Me.UctlColorButton22.Location = New System.Drawing.Point(77, 82)
        Me.UctlColorButton22.Name = "UctlColorButton22"
        Me.UctlColorButton22.Selected = False
        Me.UctlColorButton22.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton22.TabIndex = 26
        '
        'UctlColorButton23
        '
        Me.UctlColorButton23.AutoSelect = False
        Me.UctlColorButton23.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton23.ButtonText = Nothing
        Me.UctlColorButton23.Color = System.Drawing.Color.Cyan
        Me.UctlColorButton23.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton23.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton23.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton23.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton23.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton23.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton23.ImageIndex = -1
        Me.UctlColorButton23.ImageIndexMouseDown = -1
        Me.UctlColorButton23.ImageIndexMouseOver = -1
        Me.UctlColorButton23.ImageList = Nothing
        Me.UctlColorButton23.Location = New System.Drawing.Point(95, 64)
        Me.UctlColorButton23.Name = "UctlColorButton23"
        Me.UctlColorButton23.Selected = False
        Me.UctlColorButton23.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton23.TabIndex = 25
        '
        'UctlColorButton24
        '
        Me.UctlColorButton24.AutoSelect = False
        Me.UctlColorButton24.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton24.ButtonText = Nothing
        Me.UctlColorButton24.Color = System.Drawing.Color.Lime
        Me.UctlColorButton24.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton24.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton24.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton24.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton24.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton24.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton24.ImageIndex = -1
        Me.UctlColorButton24.ImageIndexMouseDown = -1
        Me.UctlColorButton24.ImageIndexMouseOver = -1
        Me.UctlColorButton24.ImageList = Nothing
        Me.UctlColorButton24.Location = New System.Drawing.Point(77, 64)
        Me.UctlColorButton24.Name = "UctlColorButton24"
        Me.UctlColorButton24.Selected = False
        Me.UctlColorButton24.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton24.TabIndex = 24
        '
        'UctlColorButton25
        '
        Me.UctlColorButton25.AutoSelect = False
        Me.UctlColorButton25.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton25.ButtonText = Nothing
        Me.UctlColorButton25.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton25.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton25.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton25.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton25.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton25.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton25.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton25.ImageIndex = -1
        Me.UctlColorButton25.ImageIndexMouseDown = -1
        Me.UctlColorButton25.ImageIndexMouseOver = -1
        Me.UctlColorButton25.ImageList = Nothing
        Me.UctlColorButton25.Location = New System.Drawing.Point(59, 82)
        Me.UctlColorButton25.Name = "UctlColorButton25"
        Me.UctlColorButton25.Selected = False
        Me.UctlColorButton25.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton25.TabIndex = 23
        '
        'UctlColorButton26
        '
        Me.UctlColorButton26.AutoSelect = False
        Me.UctlColorButton26.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton26.ButtonText = Nothing
        Me.UctlColorButton26.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton26.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton26.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton26.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton26.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton26.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton26.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton26.ImageIndex = -1
        Me.UctlColorButton26.ImageIndexMouseDown = -1
        Me.UctlColorButton26.ImageIndexMouseOver = -1
        Me.UctlColorButton26.ImageList = Nothing
        Me.UctlColorButton26.Location = New System.Drawing.Point(41, 82)
        Me.UctlColorButton26.Name = "UctlColorButton26"
        Me.UctlColorButton26.Selected = False
        Me.UctlColorButton26.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton26.TabIndex = 22
        '
        'UctlColorButton27
        '
        Me.UctlColorButton27.AutoSelect = False
        Me.UctlColorButton27.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton27.ButtonText = Nothing
        Me.UctlColorButton27.Color = System.Drawing.Color.Yellow
        Me.UctlColorButton27.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton27.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton27.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton27.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton27.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton27.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton27.ImageIndex = -1
        Me.UctlColorButton27.ImageIndexMouseDown = -1
        Me.UctlColorButton27.ImageIndexMouseOver = -1
        Me.UctlColorButton27.ImageList = Nothing
        Me.UctlColorButton27.Location = New System.Drawing.Point(59, 64)
        Me.UctlColorButton27.Name = "UctlColorButton27"
        Me.UctlColorButton27.Selected = False
        Me.UctlColorButton27.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton27.TabIndex = 21
        '
        'UctlColorButton28
        '
        Me.UctlColorButton28.AutoSelect = False
        Me.UctlColorButton28.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton28.ButtonText = Nothing
        Me.UctlColorButton28.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton28.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton28.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton28.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton28.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton28.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton28.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton28.ImageIndex = -1
        Me.UctlColorButton28.ImageIndexMouseDown = -1
        Me.UctlColorButton28.ImageIndexMouseOver = -1
        Me.UctlColorButton28.ImageList = Nothing
        Me.UctlColorButton28.Location = New System.Drawing.Point(41, 64)
        Me.UctlColorButton28.Name = "UctlColorButton28"
        Me.UctlColorButton28.Selected = False
        Me.UctlColorButton28.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton28.TabIndex = 20
        '
        'UctlColorButton29
        '
        Me.UctlColorButton29.AutoSelect = False
        Me.UctlColorButton29.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton29.ButtonText = Nothing
        Me.UctlColorButton29.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton29.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton29.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton29.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton29.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton29.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton29.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton29.ImageIndex = -1
        Me.UctlColorButton29.ImageIndexMouseDown = -1
        Me.UctlColorButton29.ImageIndexMouseOver = -1
        Me.UctlColorButton29.ImageList = Nothing
        Me.UctlColorButton29.Location = New System.Drawing.Point(23, 82)
        Me.UctlColorButton29.Name = "UctlColorButton29"
        Me.UctlColorButton29.Selected = False
        Me.UctlColorButton29.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton29.TabIndex = 19
        '
        'UctlColorButton30
        '
        Me.UctlColorButton30.AutoSelect = False
        Me.UctlColorButton30.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton30.ButtonText = Nothing
        Me.UctlColorButton30.Color = System.Drawing.Color.Gray
        Me.UctlColorButton30.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton30.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton30.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton30.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton30.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton30.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton30.ImageIndex = -1
        Me.UctlColorButton30.ImageIndexMouseDown = -1
        Me.UctlColorButton30.ImageIndexMouseOver = -1
        Me.UctlColorButton30.ImageList = Nothing
        Me.UctlColorButton30.Location = New System.Drawing.Point(5, 82)
        Me.UctlColorButton30.Name = "UctlColorButton30"
        Me.UctlColorButton30.Selected = False
        Me.UctlColorButton30.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton30.TabIndex = 18
        '
        'UctlColorButton31
        '
        Me.UctlColorButton31.AutoSelect = False
        Me.UctlColorButton31.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton31.ButtonText = Nothing
        Me.UctlColorButton31.Color = System.Drawing.Color.Red
        Me.UctlColorButton31.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton31.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton31.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton31.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton31.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton31.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton31.ImageIndex = -1
        Me.UctlColorButton31.ImageIndexMouseDown = -1
        Me.UctlColorButton31.ImageIndexMouseOver = -1
        Me.UctlColorButton31.ImageList = Nothing
        Me.UctlColorButton31.Location = New System.Drawing.Point(23, 64)
        Me.UctlColorButton31.Name = "UctlColorButton31"
        Me.UctlColorButton31.Selected = False
        Me.UctlColorButton31.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton31.TabIndex = 17
        '
        'UctlColorButton32
        '
        Me.UctlColorButton32.AutoSelect = False
        Me.UctlColorButton32.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton32.ButtonText = Nothing
        Me.UctlColorButton32.Color = System.Drawing.Color.Silver
        Me.UctlColorButton32.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton32.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton32.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton32.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton32.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton32.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton32.ImageIndex = -1
        Me.UctlColorButton32.ImageIndexMouseDown = -1
        Me.UctlColorButton32.ImageIndexMouseOver = -1
        Me.UctlColorButton32.ImageList = Nothing
        Me.UctlColorButton32.Location = New System.Drawing.Point(5, 64)
        Me.UctlColorButton32.Name = "UctlColorButton32"
        Me.UctlColorButton32.Selected = False
        Me.UctlColorButton32.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton32.TabIndex = 16
        '
        'UctlColorButton33
        '
        Me.UctlColorButton33.AutoSelect = False
        Me.UctlColorButton33.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton33.ButtonText = Nothing
        Me.UctlColorButton33.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UctlColorButton33.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton33.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton33.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton33.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton33.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton33.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton33.ImageIndex = -1
        Me.UctlColorButton33.ImageIndexMouseDown = -1
        Me.UctlColorButton33.ImageIndexMouseOver = -1
        Me.UctlColorButton33.ImageList = Nothing
        Me.UctlColorButton33.Location = New System.Drawing.Point(131, 118)
        Me.UctlColorButton33.Name = "UctlColorButton33"
        Me.UctlColorButton33.Selected = False
        Me.UctlColorButton33.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton33.TabIndex = 47
        '
        'UctlColorButton34
        '
        Me.UctlColorButton34.AutoSelect = False
        Me.UctlColorButton34.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton34.ButtonText = Nothing
        Me.UctlColorButton34.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UctlColorButton34.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton34.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton34.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton34.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton34.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton34.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton34.ImageIndex = -1
        Me.UctlColorButton34.ImageIndexMouseDown = -1
        Me.UctlColorButton34.ImageIndexMouseOver = -1
        Me.UctlColorButton34.ImageList = Nothing
        Me.UctlColorButton34.Location = New System.Drawing.Point(113, 118)
        Me.UctlColorButton34.Name = "UctlColorButton34"
        Me.UctlColorButton34.Selected = False
        Me.UctlColorButton34.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton34.TabIndex = 46
        '
        'UctlColorButton35
        '
        Me.UctlColorButton35.AutoSelect = False
        Me.UctlColorButton35.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton35.ButtonText = Nothing
        Me.UctlColorButton35.Color = System.Drawing.Color.Purple
        Me.UctlColorButton35.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton35.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton35.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton35.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton35.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton35.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton35.ImageIndex = -1
        Me.UctlColorButton35.ImageIndexMouseDown = -1
        Me.UctlColorButton35.ImageIndexMouseOver = -1
        Me.UctlColorButton35.ImageList = Nothing
        Me.UctlColorButton35.Location = New System.Drawing.Point(131, 100)
        Me.UctlColorButton35.Name = "UctlColorButton35"
        Me.UctlColorButton35.Selected = False
        Me.UctlColorButton35.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton35.TabIndex = 45
        '
        'UctlColorButton36
        '
        Me.UctlColorButton36.AutoSelect = False
        Me.UctlColorButton36.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton36.ButtonText = Nothing
        Me.UctlColorButton36.Color = System.Drawing.Color.Navy
        Me.UctlColorButton36.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton36.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton36.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton36.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton36.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton36.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton36.ImageIndex = -1
        Me.UctlColorButton36.ImageIndexMouseDown = -1
        Me.UctlColorButton36.ImageIndexMouseOver = -1
        Me.UctlColorButton36.ImageList = Nothing
        Me.UctlColorButton36.Location = New System.Drawing.Point(113, 100)
        Me.UctlColorButton36.Name = "UctlColorButton36"
        Me.UctlColorButton36.Selected = False
        Me.UctlColorButton36.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton36.TabIndex = 44
        '
        'UctlColorButton37
        '
        Me.UctlColorButton37.AutoSelect = False
        Me.UctlColorButton37.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton37.ButtonText = Nothing
        Me.UctlColorButton37.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UctlColorButton37.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton37.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton37.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton37.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton37.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton37.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton37.ImageIndex = -1
        Me.UctlColorButton37.ImageIndexMouseDown = -1
        Me.UctlColorButton37.ImageIndexMouseOver = -1
        Me.UctlColorButton37.ImageList = Nothing
        Me.UctlColorButton37.Location = New System.Drawing.Point(95, 118)
        Me.UctlColorButton37.Name = "UctlColorButton37"
        Me.UctlColorButton37.Selected = False
        Me.UctlColorButton37.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton37.TabIndex = 43
        '
        'UctlColorButton38
        '
        Me.UctlColorButton38.AutoSelect = False
        Me.UctlColorButton38.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton38.ButtonText = Nothing
        Me.UctlColorButton38.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton38.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton38.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton38.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton38.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton38.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton38.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton38.ImageIndex = -1
        Me.UctlColorButton38.ImageIndexMouseDown = -1
        Me.UctlColorButton38.ImageIndexMouseOver = -1
        Me.UctlColorButton38.ImageList = Nothing
        Me.UctlColorButton38.Location = New System.Drawing.Point(77, 118)
        Me.UctlColorButton38.Name = "UctlColorButton38"
        Me.UctlColorButton38.Selected = False
        Me.UctlColorButton38.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton38.TabIndex = 42
        '
        'UctlColorButton39
        '
        Me.UctlColorButton39.AutoSelect = False
        Me.UctlColorButton39.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton39.ButtonText = Nothing
        Me.UctlColorButton39.Color = System.Drawing.Color.Teal
        Me.UctlColorButton39.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton39.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton39.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton39.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton39.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton39.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton39.ImageIndex = -1
        Me.UctlColorButton39.ImageIndexMouseDown = -1
        Me.UctlColorButton39.ImageIndexMouseOver = -1
        Me.UctlColorButton39.ImageList = Nothing
        Me.UctlColorButton39.Location = New System.Drawing.Point(95, 100)
        Me.UctlColorButton39.Name = "UctlColorButton39"
        Me.UctlColorButton39.Selected = False
        Me.UctlColorButton39.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton39.TabIndex = 41
        '
        'UctlColorButton40
        '
        Me.UctlColorButton40.AutoSelect = False
        Me.UctlColorButton40.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton40.ButtonText = Nothing
        Me.UctlColorButton40.Color = System.Drawing.Color.Green
        Me.UctlColorButton40.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton40.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton40.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton40.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton40.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton40.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton40.ImageIndex = -1
        Me.UctlColorButton40.ImageIndexMouseDown = -1
        Me.UctlColorButton40.ImageIndexMouseOver = -1
        Me.UctlColorButton40.ImageList = Nothing
        Me.UctlColorButton40.Location = New System.Drawing.Point(77, 100)
        Me.UctlColorButton40.Name = "UctlColorButton40"
        Me.UctlColorButton40.Selected = False
        Me.UctlColorButton40.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton40.TabIndex = 40
        '
        'UctlColorButton41
        '
        Me.UctlColorButton41.AutoSelect = False
        Me.UctlColorButton41.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton41.ButtonText = Nothing
        Me.UctlColorButton41.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton41.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton41.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton41.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton41.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton41.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton41.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton41.ImageIndex = -1
        Me.UctlColorButton41.ImageIndexMouseDown = -1
        Me.UctlColorButton41.ImageIndexMouseOver = -1
        Me.UctlColorButton41.ImageList = Nothing
        Me.UctlColorButton41.Location = New System.Drawing.Point(59, 118)
        Me.UctlColorButton41.Name = "UctlColorButton41"
        Me.UctlColorButton41.Selected = False
        Me.UctlColorButton41.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton41.TabIndex = 39
        '
        'UctlColorButton42
        '
        Me.UctlColorButton42.AutoSelect = False
        Me.UctlColorButton42.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton42.ButtonText = Nothing
        Me.UctlColorButton42.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UctlColorButton42.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton42.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton42.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton42.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton42.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton42.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton42.ImageIndex = -1
        Me.UctlColorButton42.ImageIndexMouseDown = -1
        Me.UctlColorButton42.ImageIndexMouseOver = -1
        Me.UctlColorButton42.ImageList = Nothing
        Me.UctlColorButton42.Location = New System.Drawing.Point(41, 118)
        Me.UctlColorButton42.Name = "UctlColorButton42"
        Me.UctlColorButton42.Selected = False
        Me.UctlColorButton42.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton42.TabIndex = 38
        '
        'UctlColorButton43
        '
        Me.UctlColorButton43.AutoSelect = False
        Me.UctlColorButton43.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton43.ButtonText = Nothing
        Me.UctlColorButton43.Color = System.Drawing.Color.Olive
        Me.UctlColorButton43.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton43.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton43.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton43.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton43.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton43.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton43.ImageIndex = -1
        Me.UctlColorButton43.ImageIndexMouseDown = -1
        Me.UctlColorButton43.ImageIndexMouseOver = -1
        Me.UctlColorButton43.ImageList = Nothing
        Me.UctlColorButton43.Location = New System.Drawing.Point(59, 100)
        Me.UctlColorButton43.Name = "UctlColorButton43"
        Me.UctlColorButton43.Selected = False
        Me.UctlColorButton43.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton43.TabIndex = 37
        '
        'UctlColorButton44
        '
        Me.UctlColorButton44.AutoSelect = False
        Me.UctlColorButton44.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton44.ButtonText = Nothing
        Me.UctlColorButton44.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton44.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton44.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton44.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton44.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton44.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton44.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton44.ImageIndex = -1
        Me.UctlColorButton44.ImageIndexMouseDown = -1
        Me.UctlColorButton44.ImageIndexMouseOver = -1
        Me.UctlColorButton44.ImageList = Nothing
        Me.UctlColorButton44.Location = New System.Drawing.Point(41, 100)
        Me.UctlColorButton44.Name = "UctlColorButton44"
        Me.UctlColorButton44.Selected = False
        Me.UctlColorButton44.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton44.TabIndex = 36
        '
        'UctlColorButton45
        '
        Me.UctlColorButton45.AutoSelect = False
        Me.UctlColorButton45.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton45.ButtonText = Nothing
        Me.UctlColorButton45.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton45.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton45.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton45.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton45.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton45.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton45.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton45.ImageIndex = -1
        Me.UctlColorButton45.ImageIndexMouseDown = -1
        Me.UctlColorButton45.ImageIndexMouseOver = -1
        Me.UctlColorButton45.ImageList = Nothing
        Me.UctlColorButton45.Location = New System.Drawing.Point(23, 118)
        Me.UctlColorButton45.Name = "UctlColorButton45"
        Me.UctlColorButton45.Selected = False
        Me.UctlColorButton45.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton45.TabIndex = 35
        '
        'UctlColorButton46
        '
        Me.UctlColorButton46.AutoSelect = False
        Me.UctlColorButton46.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton46.ButtonText = Nothing
        Me.UctlColorButton46.Color = System.Drawing.Color.Black
        Me.UctlColorButton46.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton46.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton46.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton46.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton46.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton46.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton46.ImageIndex = -1
        Me.UctlColorButton46.ImageIndexMouseDown = -1
        Me.UctlColorButton46.ImageIndexMouseOver = -1
        Me.UctlColorButton46.ImageList = Nothing
        Me.UctlColorButton46.Location = New System.Drawing.Point(5, 118)
        Me.UctlColorButton46.Name = "UctlColorButton46"
        Me.UctlColorButton46.Selected = False
        Me.UctlColorButton46.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton46.TabIndex = 34
        '
        'UctlColorButton47
        '
        Me.UctlColorButton47.AutoSelect = False
        Me.UctlColorButton47.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton47.ButtonText = Nothing
        Me.UctlColorButton47.Color = System.Drawing.Color.Maroon
        Me.UctlColorButton47.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton47.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton47.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton47.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton47.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton47.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton47.ImageIndex = -1
        Me.UctlColorButton47.ImageIndexMouseDown = -1
        Me.UctlColorButton47.ImageIndexMouseOver = -1
        Me.UctlColorButton47.ImageList = Nothing
        Me.UctlColorButton47.Location = New System.Drawing.Point(23, 100)
        Me.UctlColorButton47.Name = "UctlColorButton47"
        Me.UctlColorButton47.Selected = False
        Me.UctlColorButton47.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton47.TabIndex = 33
        '
        'UctlColorButton48
        '
        Me.UctlColorButton48.AutoSelect = False
        Me.UctlColorButton48.BackStyle = uctlButton.enumBackStyle.Glas
        Me.UctlColorButton48.ButtonText = Nothing
        Me.UctlColorButton48.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UctlColorButton48.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton48.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton48.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.UctlColorButton48.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UctlColorButton48.ColorSelectedBack = System.Drawing.Color.Orange
        Me.UctlColorButton48.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UctlColorButton48.ImageIndex = -1
        Me.UctlColorButton48.ImageIndexMouseDown = -1
        Me.UctlColorButton48.ImageIndexMouseOver = -1
        Me.UctlColorButton48.ImageList = Nothing
        Me.UctlColorButton48.Location = New System.Drawing.Point(5, 100)
        Me.UctlColorButton48.Name = "UctlColorButton48"
        Me.UctlColorButton48.Selected = False
        Me.UctlColorButton48.Size = New System.Drawing.Size(18, 18)
        Me.UctlColorButton48.TabIndex = 32
        '
        'uctlSpecialColor
        '
        Me.uctlSpecialColor.AutoSelect = False
        Me.uctlSpecialColor.BackStyle = uctlButton.enumBackStyle.Glas
        Me.uctlSpecialColor.ButtonText = "Special Color"
        Me.uctlSpecialColor.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uctlSpecialColor.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uctlSpecialColor.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.uctlSpecialColor.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.uctlSpecialColor.ColorSelectedBack = System.Drawing.Color.Orange
        Me.uctlSpecialColor.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.uctlSpecialColor.ImageIndex = -1
        Me.uctlSpecialColor.ImageIndexMouseDown = -1
        Me.uctlSpecialColor.ImageIndexMouseOver = -1
        Me.uctlSpecialColor.ImageList = Nothing
        Me.uctlSpecialColor.Location = New System.Drawing.Point(41, 137)
        Me.uctlSpecialColor.Name = "uctlSpecialColor"
        Me.uctlSpecialColor.Selected = False
        Me.uctlSpecialColor.Size = New System.Drawing.Size(108, 26)
        Me.uctlSpecialColor.TabIndex = 48
        Me.uctlSpecialColor.Tag = "127"
        '
        'cmdColorPicker
        '
        Me.cmdColorPicker.AutoSelect = False
        Me.cmdColorPicker.BackStyle = uctlButton.enumBackStyle.Glas
        Me.cmdColorPicker.ButtonText = ""
        Me.cmdColorPicker.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdColorPicker.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdColorPicker.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdColorPicker.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdColorPicker.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdColorPicker.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdColorPicker.ImageIndex = 0
        Me.cmdColorPicker.ImageIndexMouseDown = 0
        Me.cmdColorPicker.ImageIndexMouseOver = 0
        Me.cmdColorPicker.ImageList = Me.ImageList16
        Me.cmdColorPicker.Location = New System.Drawing.Point(5, 137)
        Me.cmdColorPicker.Name = "cmdColorPicker"
        Me.cmdColorPicker.Selected = False
        Me.cmdColorPicker.Size = New System.Drawing.Size(36, 26)
        Me.cmdColorPicker.TabIndex = 49
        Me.cmdColorPicker.Tag = ""
        '
        'ImageList16
        '
        Me.ImageList16.ImageStream = CType(resources.GetObject("ImageList16.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList16.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList16.Images.SetKeyName(0, "picker.ico")
        '
        'frmColorDropDownWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(154, 168)
        Me.Controls.Add(Me.cmdColorPicker)
        Me.Controls.Add(Me.uctlSpecialColor)
        Me.Controls.Add(Me.UctlColorButton33)
        Me.Controls.Add(Me.UctlColorButton34)
        Me.Controls.Add(Me.UctlColorButton35)
        Me.Controls.Add(Me.UctlColorButton36)
        Me.Controls.Add(Me.UctlColorButton37)
        Me.Controls.Add(Me.UctlColorButton38)
        Me.Controls.Add(Me.UctlColorButton39)
        Me.Controls.Add(Me.UctlColorButton40)
        Me.Controls.Add(Me.UctlColorButton41)
        Me.Controls.Add(Me.UctlColorButton42)
        Me.Controls.Add(Me.UctlColorButton43)
        Me.Controls.Add(Me.UctlColorButton44)
        Me.Controls.Add(Me.UctlColorButton45)
        Me.Controls.Add(Me.UctlColorButton46)
        Me.Controls.Add(Me.UctlColorButton47)
        Me.Controls.Add(Me.UctlColorButton48)
        Me.Controls.Add(Me.UctlColorButton17)
        Me.Controls.Add(Me.UctlColorButton18)
        Me.Controls.Add(Me.UctlColorButton19)
        Me.Controls.Add(Me.UctlColorButton20)
        Me.Controls.Add(Me.UctlColorButton21)
        Me.Controls.Add(Me.UctlColorButton22)
        Me.Controls.Add(Me.UctlColorButton23)
        Me.Controls.Add(Me.UctlColorButton24)
        Me.Controls.Add(Me.UctlColorButton25)
        Me.Controls.Add(Me.UctlColorButton26)
        Me.Controls.Add(Me.UctlColorButton27)
        Me.Controls.Add(Me.UctlColorButton28)
        Me.Controls.Add(Me.UctlColorButton29)
        Me.Controls.Add(Me.UctlColorButton30)
        Me.Controls.Add(Me.UctlColorButton31)
        Me.Controls.Add(Me.UctlColorButton32)
        Me.Controls.Add(Me.UctlColorButton13)
        Me.Controls.Add(Me.UctlColorButton14)
        Me.Controls.Add(Me.UctlColorButton15)
        Me.Controls.Add(Me.UctlColorButton16)
        Me.Controls.Add(Me.UctlColorButton9)
        Me.Controls.Add(Me.UctlColorButton10)
        Me.Controls.Add(Me.UctlColorButton11)
        Me.Controls.Add(Me.UctlColorButton12)
        Me.Controls.Add(Me.UctlColorButton5)
        Me.Controls.Add(Me.UctlColorButton6)
        Me.Controls.Add(Me.UctlColorButton7)
        Me.Controls.Add(Me.UctlColorButton8)
        Me.Controls.Add(Me.UctlColorButton3)
        Me.Controls.Add(Me.UctlColorButton4)
        Me.Controls.Add(Me.UctlColorButton2)
        Me.Controls.Add(Me.UctlColorButton1)
        Me.Name = "frmColorDropDownWindow"
        Me.Text = "frmColorDropDownWindow"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents UctlColorButton1 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton2 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton3 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton4 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton5 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton6 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton7 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton8 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton9 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton10 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton11 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton12 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton13 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton14 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton15 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton16 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton17 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton18 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton19 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton20 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton21 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton22 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton23 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton24 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton25 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton26 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton27 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton28 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton29 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton30 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton31 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton32 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton33 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton34 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton35 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton36 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton37 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton38 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton39 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton40 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton41 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton42 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton43 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton44 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton45 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton46 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton47 As RallaLin.uctlColorButton
    Friend WithEvents UctlColorButton48 As RallaLin.uctlColorButton
    Friend WithEvents uctlSpecialColor As RallaLin.uctlButton
    Friend WithEvents cmdColorPicker As RallaLin.uctlButton
    Friend WithEvents ImageList16 As System.Windows.Forms.ImageList
End Class
