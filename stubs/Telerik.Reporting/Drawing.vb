' Stand-in for the reporting library's Telerik.Reporting.Drawing types that the reports set; no layout.
Namespace Telerik.Reporting.Drawing

    ''' <summary>
    ''' Telerik's UnitType has more units, such as Cm, Mm and Pixel; this stub has only Inch and
    ''' Point.
    ''' </summary>
    Public Enum UnitType
        Inch
        Point
    End Enum

    Public Structure Unit
        Public Sub New(value As Double, type As UnitType)
            Me.Value = value
            Me.Type = type
        End Sub

        Public ReadOnly Property Value As Double
        Public ReadOnly Property Type As UnitType
    End Structure

    Public Structure PointU
        Public Sub New(x As Unit, y As Unit)
            Me.X = x
            Me.Y = y
        End Sub

        Public ReadOnly Property X As Unit
        Public ReadOnly Property Y As Unit
    End Structure

    Public Structure SizeU
        Public Sub New(width As Unit, height As Unit)
            Me.Width = width
            Me.Height = height
        End Sub

        Public ReadOnly Property Width As Unit
        Public ReadOnly Property Height As Unit
    End Structure

    ''' <summary>
    ''' Only Right here; Telerik also has Left, Center and Justify.
    ''' </summary>
    Public Enum HorizontalAlign
        Right
    End Enum

    Public Enum VerticalAlign
        Middle
    End Enum

    Public Class Font
        Public Property Name As String
        Public Property Size As Unit
        Public Property Style As Global.System.Drawing.FontStyle
    End Class

    Public Class Style
        Public Property BackgroundColor As Global.System.Drawing.Color
        Public Property Color As Global.System.Drawing.Color
        Public ReadOnly Property Font As New Font()
        Public Property TextAlign As HorizontalAlign
        Public Property VerticalAlign As VerticalAlign
    End Class

    Public Interface ISelector
    End Interface

    Public Class StyleSelector
        Implements ISelector

        Public Sub New(styleName As String)
            Me.StyleName = styleName
        End Sub

        Public ReadOnly Property StyleName As String
    End Class

    Public Class StyleRule
        Public ReadOnly Property Selectors As New List(Of ISelector)
        Public ReadOnly Property Style As New Style()
    End Class

End Namespace
