' Stands in for Telerik Reporting (Telerik.Reporting.Drawing): measures, styles and formatting rules that the
' report classes set. Plain values only: nothing is laid out or drawn.
Namespace Telerik.Reporting.Drawing

    Public Enum UnitType
        Pixel
        Point
        Pica
        Inch
        Mm
        Cm
        Percentage
    End Enum

    ''' <summary>A length with its unit.</summary>
    Public Structure Unit
        Implements IComparable

        Public ReadOnly Value As Double
        Public ReadOnly Type As UnitType

        Public Sub New(value As Double)
            Me.New(value, UnitType.Pixel)
        End Sub

        Public Sub New(value As Double, type As UnitType)
            Me.Value = value
            Me.Type = type
        End Sub

        Public Shared ReadOnly Zero As New Unit(0, UnitType.Cm)

        Public Shared Function Cm(value As Double) As Unit
            Return New Unit(value, UnitType.Cm)
        End Function

        Public Shared Function Mm(value As Double) As Unit
            Return New Unit(value, UnitType.Mm)
        End Function

        Public Shared Function Point(value As Double) As Unit
            Return New Unit(value, UnitType.Point)
        End Function

        Public Shared Function Inch(value As Double) As Unit
            Return New Unit(value, UnitType.Inch)
        End Function

        Public Shared Function Pixel(value As Double) As Unit
            Return New Unit(value, UnitType.Pixel)
        End Function

        Private Shared Function PuntosPorUnidad(t As UnitType) As Double
            Select Case t
                Case UnitType.Cm : Return 72 / 2.54
                Case UnitType.Mm : Return 72 / 25.4
                Case UnitType.Inch : Return 72
                Case UnitType.Pica : Return 12
                Case UnitType.Pixel : Return 0.75
                Case Else : Return 1
            End Select
        End Function

        ''' <summary>The same length in another unit.</summary>
        Public Function ToUnit(t As UnitType) As Unit
            If t = Type Then Return Me
            Return New Unit(Value * PuntosPorUnidad(Type) / PuntosPorUnidad(t), t)
        End Function

        Public Function Add(u As Unit) As Unit
            Return New Unit(Value + u.ToUnit(Type).Value, Type)
        End Function

        Public Function Subtract(u As Unit) As Unit
            Return New Unit(Value - u.ToUnit(Type).Value, Type)
        End Function

        Public Shared Function Max(a As Unit, b As Unit) As Unit
            Return If(a >= b, a, b)
        End Function

        Public Shared Operator +(a As Unit, b As Unit) As Unit
            Return a.Add(b)
        End Operator

        Public Shared Operator -(a As Unit, b As Unit) As Unit
            Return a.Subtract(b)
        End Operator

        Public Shared Operator *(a As Unit, f As Double) As Unit
            Return New Unit(a.Value * f, a.Type)
        End Operator

        Public Shared Operator /(a As Unit, f As Double) As Unit
            Return New Unit(a.Value / f, a.Type)
        End Operator

        Public Shared Operator >(a As Unit, b As Unit) As Boolean
            Return a.Value > b.ToUnit(a.Type).Value
        End Operator

        Public Shared Operator <(a As Unit, b As Unit) As Boolean
            Return a.Value < b.ToUnit(a.Type).Value
        End Operator

        Public Shared Operator >=(a As Unit, b As Unit) As Boolean
            Return Not a < b
        End Operator

        Public Shared Operator <=(a As Unit, b As Unit) As Boolean
            Return Not a > b
        End Operator

        Public Shared Operator =(a As Unit, b As Unit) As Boolean
            Return a.Value = b.ToUnit(a.Type).Value
        End Operator

        Public Shared Operator <>(a As Unit, b As Unit) As Boolean
            Return Not a = b
        End Operator

        Public Function CompareTo(obj As Object) As Integer Implements IComparable.CompareTo
            Return Value.CompareTo(DirectCast(obj, Unit).ToUnit(Type).Value)
        End Function

        Public Overrides Function ToString() As String
            Return Value.ToString(Globalization.CultureInfo.InvariantCulture) & Type.ToString().ToLowerInvariant()
        End Function
    End Structure

    ''' <summary>A width and a height.</summary>
    Public Structure SizeU
        Public Property Width As Unit
        Public Property Height As Unit

        Public Sub New(width As Unit, height As Unit)
            Me.Width = width
            Me.Height = height
        End Sub
    End Structure

    ''' <summary>A position from the top left corner of the container.</summary>
    Public Structure PointU
        Public Property X As Unit
        Public Property Y As Unit

        Public Sub New(x As Unit, y As Unit)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    ''' <summary>The page margins.</summary>
    Public Class MarginsU
        Public Property Top As Unit
        Public Property Bottom As Unit
        Public Property Left As Unit
        Public Property Right As Unit

        Public Sub New()
        End Sub

        Public Sub New(left As Unit, right As Unit, top As Unit, bottom As Unit)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub
    End Class

    Public Enum VerticalAlign
        Top
        Middle
        Bottom
    End Enum

    Public Enum HorizontalAlign
        Left
        Center
        Right
        Justify
    End Enum

    Public Enum BorderType
        None
        Solid
        Dashed
        Dotted
        [Double]
        DoubleLine
        Groove
        Ridge
        Inset
        Outset
    End Enum

    Public Enum LineStyle
        Solid
        Dashed
        Dotted
    End Enum

    Public Enum ImageSizeMode
        AutoSize
        Center
        Normal
        ScaleProportional
        Stretch
    End Enum

    Public Enum BackgroundRepeat
        NoRepeat
        Repeat
        RepeatX
        RepeatY
    End Enum

    ''' <summary>A value for each side of a box, with a default for the sides not set.</summary>
    Public Class BorderSides(Of T As Structure)
        Public Property [Default] As T
        Private _top, _bottom, _left, _right As T?

        Public Property Top As T
            Get
                Return If(_top.HasValue, _top.Value, [Default])
            End Get
            Set(value As T)
                _top = value
            End Set
        End Property

        Public Property Bottom As T
            Get
                Return If(_bottom.HasValue, _bottom.Value, [Default])
            End Get
            Set(value As T)
                _bottom = value
            End Set
        End Property

        Public Property Left As T
            Get
                Return If(_left.HasValue, _left.Value, [Default])
            End Get
            Set(value As T)
                _left = value
            End Set
        End Property

        Public Property Right As T
            Get
                Return If(_right.HasValue, _right.Value, [Default])
            End Get
            Set(value As T)
                _right = value
            End Set
        End Property
    End Class

    Public Class BorderStyle
        Inherits BorderSides(Of BorderType)
    End Class

    Public Class BorderWidth
        Inherits BorderSides(Of Unit)
    End Class

    Public Class BorderColor
        Inherits BorderSides(Of Color)
    End Class

    Public Class Padding
        Public Property Top As Unit
        Public Property Bottom As Unit
        Public Property Left As Unit
        Public Property Right As Unit
    End Class

    Public Class Font
        Public Property Name As String = "Arial"
        Public Property Size As Unit = Unit.Point(10)
        Public Property Bold As Boolean
        Public Property Italic As Boolean
        Public Property Underline As Boolean
        Public Property Strikeout As Boolean
    End Class

    Public Class BackgroundImage
        Public Property ImageData As Image
        Public Property MimeType As String
        Public Property Repeat As BackgroundRepeat
    End Class

    ''' <summary>The look of an item: what the code sets is kept.</summary>
    Public Class Style
        Public Property Visible As Boolean = True
        Public Property Color As Color = Color.Black
        Public Property BackgroundColor As Color = Color.Transparent
        Public Property VerticalAlign As VerticalAlign
        Public Property TextAlign As HorizontalAlign
        Public Property LineStyle As LineStyle
        Public Property LineWidth As Unit
        Public Property LineColor As Color = Color.Black
        Public ReadOnly Property Font As New Font
        Public ReadOnly Property Padding As New Padding
        Public ReadOnly Property BorderStyle As New BorderStyle
        Public ReadOnly Property BorderWidth As New BorderWidth
        Public ReadOnly Property BorderColor As New BorderColor
        Public ReadOnly Property BackgroundImage As New BackgroundImage
    End Class

    ''' <summary>Picks the items a style rule applies to.</summary>
    Public Interface ISelector
        Function Matches(item As ReportItemBase) As Boolean
    End Interface

    ''' <summary>Selects the items of a type.</summary>
    Public Class TypeSelector
        Implements ISelector

        Public ReadOnly Property Type As Type

        Public Sub New(type As Type)
            Me.Type = type
        End Sub

        Public Function Matches(item As ReportItemBase) As Boolean Implements ISelector.Matches
            Return Type.IsInstanceOfType(item)
        End Function
    End Class

    ''' <summary>A style given to the items that its selectors pick.</summary>
    Public Class StyleRule
        Public ReadOnly Property Selectors As New List(Of ISelector)
        Public ReadOnly Property Style As New Style
    End Class

    ''' <summary>A style applied where its filters hold.</summary>
    Public Class FormattingRule
        Public Property StopIfTrue As Boolean
        Public ReadOnly Property Filters As New FilterCollection
        Public ReadOnly Property Style As New Style
    End Class

End Namespace

Namespace Telerik.Reporting.Drawing.Shapes

    Public Enum LineDirection
        NS
        EW
        NW
        NE
    End Enum

    ''' <summary>The kind of a Shape item.</summary>
    Public MustInherit Class ShapeBase
    End Class

    Public Class LineShape
        Inherits ShapeBase

        Public Property Direction As LineDirection

        Public Sub New()
        End Sub

        Public Sub New(direction As LineDirection)
            Me.Direction = direction
        End Sub
    End Class

    Public Class PolygonShape
        Inherits ShapeBase

        Public Property Sides As Integer
        Public Property StartAngle As Double

        Public Sub New()
        End Sub

        ''' <summary>
        ''' This stub drops the third argument and no property holds it, while the library's
        ''' PolygonShape keeps all three values its constructor is given.
        ''' </summary>
        Public Sub New(sides As Integer, startAngle As Double, arcs As Integer)
            Me.Sides = sides
            Me.StartAngle = startAngle
        End Sub
    End Class

End Namespace
