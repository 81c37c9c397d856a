<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlButton
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            If Not IsNothing(mobjSelectedBorderPen) Then
                mobjSelectedBorderPen.Dispose()
                mobjSelectedBorderPen = Nothing
            End If
            If Not IsNothing(mobjSelectedBackPen) Then
                mobjSelectedBackPen.Dispose()
                mobjSelectedBackPen = Nothing
            End If
            If Not IsNothing(mobjMouseOverBorderPen) Then
                mobjMouseOverBorderPen.Dispose()
                mobjMouseOverBorderPen = Nothing
            End If
            If Not IsNothing(mobjMouseOverBackPen) Then
                mobjMouseOverBackPen.Dispose()
                mobjMouseOverBackPen = Nothing
            End If
            If Not IsNothing(mobjMouseDownBorderPen) Then
                mobjMouseDownBorderPen.Dispose()
                mobjMouseDownBorderPen = Nothing
            End If
            If Not IsNothing(mobjMouseDownBackPen) Then
                mobjMouseDownBackPen.Dispose()
                mobjMouseDownBackPen = Nothing
            End If
            If Not IsNothing(mobjStringFormat) Then
                mobjStringFormat.Dispose()
                mobjStringFormat = Nothing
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
        Me.SuspendLayout()
        '
        'uctlButton
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.DoubleBuffered = True
        Me.Name = "uctlButton"
        Me.ResumeLayout(False)

    End Sub

End Class
