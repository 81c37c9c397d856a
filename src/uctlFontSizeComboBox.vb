Partial Public Class uctlFontSizeComboBox

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.Items.Clear()
        ' Gives 32 Single values (8, 10 … 70); items are numbers, not strings.
        For fSize As Single = 8 To 70 Step 2
            Me.Items.Add(fSize)
        Next

    End Sub

End Class
