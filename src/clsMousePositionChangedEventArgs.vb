''' <summary>
''' Event data that pairs a Point with a flag saying whether that point is valid. The constructor
''' sets both values once and the properties only read them back, so the values cannot change after
''' the event is raised. Receivers should check ValidPosition before relying on Position, since the
''' constructor accepts any point with either flag.
''' </summary>
Public Class clsMousePositionChangedEventArgs
    Inherits System.EventArgs

    Private mblnValidPosition As Boolean
    Private mobjPosition As Point

    '--------------------------------------------------------------------------------
    ReadOnly Property ValidPosition() As Boolean
        '--------------------------------------------------------------------------------
        Get
            Return mblnValidPosition
        End Get
    End Property

    '--------------------------------------------------------------------------------
    ReadOnly Property Position() As Point
        '--------------------------------------------------------------------------------
        Get
            Return mobjPosition
        End Get
    End Property

    '--------------------------------------------------------------------------------
    Public Sub New(ByVal blnValidPosition As Boolean, ByVal objPosition As System.Drawing.Point)
        '--------------------------------------------------------------------------------

        mblnValidPosition = blnValidPosition
        mobjPosition = objPosition

    End Sub

End Class
