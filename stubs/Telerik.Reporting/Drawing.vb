' A plain stand-in for the report engine's measures and styles: they hold what they are given and draw nothing.
Namespace Telerik.Reporting.Drawing

    ''' <summary>
    ''' Only Inch and Point exist in this stub, while the engine's UnitType also has other units
    ''' such as centimetres and pixels.
    ''' </summary>
    Public Enum UnitType
        Inch
        Point
    End Enum

    Public Structure Unit
        Public ReadOnly Value As Double
        Public ReadOnly Type As UnitType

        Public Sub New(value As Double, type As UnitType)
            Me.Value = value
            Me.Type = type
        End Sub
    End Structure

    Public Structure PointU
        Public ReadOnly X As Unit
        Public ReadOnly Y As Unit

        Public Sub New(x As Unit, y As Unit)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    Public Structure SizeU
        Public ReadOnly Width As Unit
        Public ReadOnly Height As Unit

        Public Sub New(width As Unit, height As Unit)
            Me.Width = width
            Me.Height = height
        End Sub
    End Structure

    ''' <summary>
    ''' Only Middle exists in this stub, while the engine's VerticalAlign also has Top and Bottom.
    ''' </summary>
    Public Enum VerticalAlign
        Middle
    End Enum

    Public Class Font
        Public Property Bold As Boolean
        Public Property Italic As Boolean
        Public Property Name As String
        Public Property Size As Unit
        Public Property Strikeout As Boolean
        Public Property Underline As Boolean
    End Class

    Public Class Style
        Public Property BackgroundColor As System.Drawing.Color
        Public Property Color As System.Drawing.Color
        Public ReadOnly Property Font As New Font
        Public Property VerticalAlign As VerticalAlign
    End Class

    Public Interface ISelector
    End Interface

    Public Class StyleSelector
        Implements ISelector

        Public ReadOnly Property Type As String

        Public Sub New(type As String)
            Me.Type = type
        End Sub
    End Class

    Public Class StyleRule
        Public ReadOnly Property Selectors As New List(Of ISelector)
        Public ReadOnly Property Style As New Style
    End Class

End Namespace
