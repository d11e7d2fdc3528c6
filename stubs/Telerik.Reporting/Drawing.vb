' Stand-in for Telerik Reporting's Telerik.Reporting.Drawing types, written from Report1.Designer.vb's calls:
' plain holders of what the designer sets, readable back; no rendering.
Namespace Telerik.Reporting.Drawing

    Public Enum UnitType
        Inch
        Point
        Pixel
    End Enum

    Public Structure Unit
        Public ReadOnly Property Value As Double
        Public ReadOnly Property Type As UnitType

        Public Sub New(value As Double, type As UnitType)
            Me.Value = value
            Me.Type = type
        End Sub

        Public Shared Function Inch(value As Double) As Unit
            Return New Unit(value, UnitType.Inch)
        End Function

        Public Shared Function Point(value As Double) As Unit
            Return New Unit(value, UnitType.Point)
        End Function

        Public Shared Function Pixel(value As Double) As Unit
            Return New Unit(value, UnitType.Pixel)
        End Function
    End Structure

    Public Structure PointU
        Public ReadOnly Property X As Unit
        Public ReadOnly Property Y As Unit

        Public Sub New(x As Unit, y As Unit)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    Public Structure SizeU
        Public ReadOnly Property Width As Unit
        Public ReadOnly Property Height As Unit

        Public Sub New(width As Unit, height As Unit)
            Me.Width = width
            Me.Height = height
        End Sub
    End Structure

    Public Structure MarginsU
        Public ReadOnly Property Left As Unit
        Public ReadOnly Property Right As Unit
        Public ReadOnly Property Top As Unit
        Public ReadOnly Property Bottom As Unit

        Public Sub New(left As Unit, right As Unit, top As Unit, bottom As Unit)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub
    End Structure

    ''' <summary>
    ''' Telerik's HorizontalAlign also has Center and Justify; this stub has only Left and Right, so
    ''' designer code that sets either of those will not compile against it.
    ''' </summary>
    Public Enum HorizontalAlign
        Left
        Right
    End Enum

    ''' <summary>
    ''' Telerik's VerticalAlign also has Bottom, which this stub leaves out.
    ''' </summary>
    Public Enum VerticalAlign
        Top
        Middle
    End Enum

    ''' <summary>
    ''' Telerik's BorderType has more styles, such as Dashed and Dotted; this stub has only None and
    ''' Solid.
    ''' </summary>
    Public Enum BorderType
        None
        Solid
    End Enum

    Public Class Font
        Public Property Name As String
        Public Property Size As Unit
        Public Property Bold As Boolean
        Public Property Italic As Boolean
        Public Property Strikeout As Boolean
        Public Property Underline As Boolean
    End Class

    ''' <summary>
    ''' Telerik's Padding also has Top and Bottom; this stub keeps only the left and right sides.
    ''' </summary>
    Public Class Padding
        Public Property Left As Unit
        Public Property Right As Unit
    End Class

    ''' <summary>A border setting, held for all four sides at once.</summary>
    Public Class BorderSides(Of T)
        Public Property [Default] As T
    End Class

    Public Class Style
        Public Property Visible As Boolean = True
        Public Property Color As System.Drawing.Color
        Public Property TextAlign As HorizontalAlign
        Public Property VerticalAlign As VerticalAlign
        Public ReadOnly Property Font As New Font
        Public ReadOnly Property Padding As New Padding
        Public ReadOnly Property BorderColor As New BorderSides(Of System.Drawing.Color)
        Public ReadOnly Property BorderStyle As New BorderSides(Of BorderType)
        Public ReadOnly Property BorderWidth As New BorderSides(Of Unit)
    End Class

    Public Interface ISelector
    End Interface

    Public Class TypeSelector
        Implements ISelector
        Public ReadOnly Property Type As System.Type

        Public Sub New(type As System.Type)
            Me.Type = type
        End Sub
    End Class

    Public Class StyleSelector
        Implements ISelector
        Public ReadOnly Property Type As System.Type
        Public ReadOnly Property StyleName As String

        Public Sub New(styleName As String)
            Me.New(Nothing, styleName)
        End Sub

        Public Sub New(type As System.Type, styleName As String)
            Me.Type = type
            Me.StyleName = styleName
        End Sub
    End Class

    Public Class DescendantSelector
        Implements ISelector
        Public ReadOnly Property Selectors As New List(Of ISelector)
    End Class

    Public Class StyleRule
        Public ReadOnly Property Selectors As New List(Of ISelector)
        Public ReadOnly Property Style As New Style
    End Class
End Namespace
