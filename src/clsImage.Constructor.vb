Partial Public Class clsImage

    ''' <summary>
    ''' Creates an image element that shows objImage at its own pixel size. It is not in editing
    ''' mode, so the first drag moves or resizes it. New() passes Nothing and then switches to
    ''' editing, so its first drag selects the region to copy from the background.
    ''' </summary>
    Public Sub New(ByVal objImage As Image)
        MyBase.New()
        Me.mobjImage = objImage
        If Not IsNothing(objImage) Then
            Me.Size = objImage.Size
        End If
        Me.mintBorderStyle = clsSettings.ImageDefaultBorderStyle
        Me.mblnEditing = False
    End Sub

End Class
