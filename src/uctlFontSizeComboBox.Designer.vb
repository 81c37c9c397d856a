<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class uctlFontSizeComboBox
    Inherits System.Windows.Forms.ComboBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'uctlFontSizeComboBox
        '
        Me.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ResumeLayout(False)

    End Sub

End Class
