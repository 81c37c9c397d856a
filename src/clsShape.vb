Imports System
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Math

''' <summary>
''' Base for shapes with a line colour, width and style. Each setter triggers a repaint.
''' </summary>
Public Class clsShape
    Inherits clsElement

#Region "Consts"
#End Region

#Region "Private vars"
    Private mintMoveMode As enumMoveMode
    ''' <summary>
    ''' Backing fields for the line properties, seeded from clsSettings defaults in the constructor.
    ''' </summary>
    Private mintLineWidth As Integer
    Private mobjColor As System.Drawing.Color
    Private mintLineStyle As enumLineStyle
#End Region

#Region "Properties"
    Public Property LineWidth() As Integer
        Get
            Return mintLineWidth
        End Get
        Set(ByVal Value As Integer)
            ' No range check is made, so zero or negative widths are stored as given; the value is
            ' stored before the repaint request so the redraw sees it.
            mintLineWidth = Value
            RaiseInvalidateCanvas()
        End Set
    End Property
    Public Property Color() As System.Drawing.Color
        Get
            Return mobjColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            ' Each setter raises a repaint even when the new value equals the old one.
            mobjColor = Value
            RaiseInvalidateCanvas()
        End Set
    End Property
    Public Property LineStyle() As enumLineStyle
        Get
            Return mintLineStyle
        End Get
        Set(ByVal Value As enumLineStyle)
            mintLineStyle = Value
            RaiseInvalidateCanvas()
        End Set
    End Property
#End Region

#Region "Con/des"
    ''' <summary>
    ''' Runs the base constructor first, then writes the fields directly rather than through the
    ''' properties, so construction raises no canvas invalidation.
    ''' </summary>
    Public Sub New()
        MyBase.new()
        ' Set settings
        mintLineWidth = clsSettings.ShapeDefaultLineWidth
        mobjColor = clsSettings.ShapeDefaultColor
        mintLineStyle = clsSettings.ShapeDefaultLineStyle
    End Sub
#End Region


End Class
