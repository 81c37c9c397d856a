<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPropertiesNoScreenshot
    Inherits RallaLin.frmPropertiesBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPropertiesNoScreenshot))
        Me.ImageList16 = New System.Windows.Forms.ImageList(Me.components)
        Me.cmdColor = New RallaLin.uctlColorDropDownButton
        Me.SuspendLayout()
        '
        'ImageList16
        '
        Me.ImageList16.ImageStream = CType(resources.GetObject("ImageList16.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList16.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList16.Images.SetKeyName(0, "bring_to_front_blue.ico")
        Me.ImageList16.Images.SetKeyName(1, "send_to_back_blue.ico")
        '
        'cmdColor
        '
        Me.cmdColor.AutoSelect = False
        Me.cmdColor.BackStyle = RallaLin.uctlButton.enumBackStyle.Glas
        Me.cmdColor.ButtonText = Nothing
        Me.cmdColor.Color = System.Drawing.Color.Empty
        Me.cmdColor.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdColor.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdColor.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdColor.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdColor.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdColor.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdColor.ImageIndex = -1
        Me.cmdColor.ImageIndexMouseDown = -1
        Me.cmdColor.ImageIndexMouseOver = -1
        Me.cmdColor.ImageList = Nothing
        Me.cmdColor.Location = New System.Drawing.Point(4, 18)
        Me.cmdColor.Name = "cmdColor"
        Me.cmdColor.Selected = False
        Me.cmdColor.Size = New System.Drawing.Size(34, 22)
        Me.cmdColor.TabIndex = 7
        '
        'frmPropertiesNoScreenshot
        '
        Me.ClientSize = New System.Drawing.Size(42, 44)
        Me.Controls.Add(Me.cmdColor)
        Me.Name = "frmPropertiesNoScreenshot"
        Me.Tag = ""
        Me.Controls.SetChildIndex(Me.cmdColor, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdColor As RallaLin.uctlColorDropDownButton
    Friend WithEvents ImageList16 As System.Windows.Forms.ImageList
End Class
