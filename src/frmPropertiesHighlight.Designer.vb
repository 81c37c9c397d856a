<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPropertiesHighlight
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPropertiesHighlight))
        Me.cmdSentToBack = New RallaLin.uctlButton()
        Me.ImageList16 = New System.Windows.Forms.ImageList(Me.components)
        Me.cmdBringToFront = New RallaLin.uctlButton()
        Me.cmdColor = New uctlColorDropDownButton()
        Me.SuspendLayout()
        '
        'cmdSentToBack
        '
        Me.cmdSentToBack.AutoSelect = False
        Me.cmdSentToBack.BackStyle = uctlButton.enumBackStyle.Glas
        Me.cmdSentToBack.ButtonText = Nothing
        Me.cmdSentToBack.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSentToBack.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSentToBack.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdSentToBack.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSentToBack.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdSentToBack.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdSentToBack.ImageIndex = 1
        Me.cmdSentToBack.ImageIndexMouseDown = -1
        Me.cmdSentToBack.ImageIndexMouseOver = -1
        Me.cmdSentToBack.ImageList = Me.ImageList16
        Me.cmdSentToBack.Location = New System.Drawing.Point(68, 18)
        Me.cmdSentToBack.Name = "cmdSentToBack"
        Me.cmdSentToBack.Selected = False
        Me.cmdSentToBack.Size = New System.Drawing.Size(22, 22)
        Me.cmdSentToBack.TabIndex = 9
        '
        'ImageList16
        '
        Me.ImageList16.ImageStream = CType(resources.GetObject("ImageList16.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList16.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList16.Images.SetKeyName(0, "bring_to_front_blue.ico")
        Me.ImageList16.Images.SetKeyName(1, "send_to_back_blue.ico")
        '
        'cmdBringToFront
        '
        Me.cmdBringToFront.AutoSelect = False
        Me.cmdBringToFront.BackStyle = uctlButton.enumBackStyle.Glas
        Me.cmdBringToFront.ButtonText = Nothing
        Me.cmdBringToFront.ColorMouseDownBack = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdBringToFront.ColorMouseDownBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdBringToFront.ColorMouseOverBack = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.cmdBringToFront.ColorMouseOverBorder = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdBringToFront.ColorSelectedBack = System.Drawing.Color.Orange
        Me.cmdBringToFront.ColorSelectedBorder = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdBringToFront.ImageIndex = 0
        Me.cmdBringToFront.ImageIndexMouseDown = -1
        Me.cmdBringToFront.ImageIndexMouseOver = -1
        Me.cmdBringToFront.ImageList = Me.ImageList16
        Me.cmdBringToFront.Location = New System.Drawing.Point(42, 18)
        Me.cmdBringToFront.Name = "cmdBringToFront"
        Me.cmdBringToFront.Selected = False
        Me.cmdBringToFront.Size = New System.Drawing.Size(22, 22)
        Me.cmdBringToFront.TabIndex = 8
        '
        'cmdColor
        '
        Me.cmdColor.AutoSelect = False
        Me.cmdColor.BackStyle = uctlButton.enumBackStyle.Glas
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
        'frmPropertiesHighlight
        '
        Me.ClientSize = New System.Drawing.Size(95, 44)
        Me.Controls.Add(Me.cmdSentToBack)
        Me.Controls.Add(Me.cmdBringToFront)
        Me.Controls.Add(Me.cmdColor)
        Me.Name = "frmPropertiesHighlight"
        Me.Tag = "237"
        Me.Text = "Highlight"
        Me.Controls.SetChildIndex(Me.cmdColor, 0)
        Me.Controls.SetChildIndex(Me.cmdBringToFront, 0)
        Me.Controls.SetChildIndex(Me.cmdSentToBack, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdSentToBack As uctlButton
    Friend WithEvents cmdBringToFront As uctlButton
    Friend WithEvents cmdColor As uctlColorDropDownButton
    Friend WithEvents ImageList16 As System.Windows.Forms.ImageList
End Class
