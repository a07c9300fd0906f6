' Stands in for Telerik Reporting (Telerik.Reporting.Charting): the series, items and appearance settings of
' the old Chart item. The values are kept for the listing; no chart is drawn.
Namespace Telerik.Reporting.Charting

    Public Enum ChartSeriesType
        Bar
        Line
        Pie
        Donut
        Area
        Point
    End Enum

    Public Enum ChartSeriesLegendDisplayMode
        [Nothing]
        SeriesName
        ItemLabels
    End Enum

    ''' <summary>A text and its appearance.</summary>
    Public Class TextBlock
        Public Property Text As String = ""
        Public ReadOnly Property Appearance As New Styles.ChartAppearance
    End Class

    ''' <summary>An element with a text: title, axis label, item label.</summary>
    Public Class ChartLabel
        Public ReadOnly Property TextBlock As New TextBlock
        Public ReadOnly Property Appearance As New Styles.ChartAppearance
    End Class

    Public Class ChartAxis
        Public Property MinValue As Double
        Public Property MaxValue As Double
        Public Property [Step] As Double
        Public ReadOnly Property AxisLabel As New ChartLabel
        Public ReadOnly Property Appearance As New Styles.ChartAppearance
    End Class

    Public Class ChartDataTable
        Public ReadOnly Property Appearance As New Styles.ChartAppearance
    End Class

    Public Class ChartPlotArea
        Public ReadOnly Property XAxis As New ChartAxis
        Public ReadOnly Property YAxis As New ChartAxis
        Public ReadOnly Property DataTable As New ChartDataTable
        Public ReadOnly Property Appearance As New Styles.ChartAppearance
    End Class

    Public Class ChartLegend
        Public ReadOnly Property Appearance As New Styles.ChartAppearance
    End Class

    ''' <summary>A point of a series.</summary>
    Public Class ChartSeriesItem
        Public Property Name As String = ""
        Public Property XValue As Double
        Public Property YValue As Double
        Public Property XValue2 As Double
        Public Property YValue2 As Double
        Public ReadOnly Property Label As New ChartLabel
        Public ReadOnly Property Appearance As New Styles.ChartAppearance
    End Class

    Public Class ChartSeriesItemsCollection
        Inherits List(Of ChartSeriesItem)
    End Class

    ''' <summary>A named series of points.</summary>
    Public Class ChartSeries
        Public Property Name As String = ""
        Public Property Type As ChartSeriesType
        Public Property DataLabelsColumn As String = ""
        Public ReadOnly Property Items As New ChartSeriesItemsCollection
        Public ReadOnly Property Appearance As New Styles.ChartAppearance
    End Class

End Namespace

Namespace Telerik.Reporting.Charting.Styles

    Public Enum UnitType
        Pixel
        Percentage
    End Enum

    Public Structure Unit
        Public ReadOnly Value As Double
        Public ReadOnly Type As UnitType

        Public Sub New(value As Double, type As UnitType)
            Me.Value = value
            Me.Type = type
        End Sub
    End Structure

    Public Enum FillType
        Solid
        Gradient
        Hatch
        Image
    End Enum

    Public Enum AlignedPositions
        None
        Center
        Top
        Bottom
        Left
        Right
    End Enum

    Public Class ChartMargins
        Public Property Top As Unit
        Public Property Bottom As Unit
        Public Property Left As Unit
        Public Property Right As Unit
    End Class

    Public Class ChartPaddings
        Inherits ChartMargins
    End Class

    Public Class ChartMarginsLegend
        Inherits ChartMargins
    End Class

    Public Class ChartPaddingsLegend
        Inherits ChartPaddings
    End Class

    Public Class FillStyle
        Public Property FillType As FillType
        Public Property MainColor As Color
    End Class

    Public Class TextProperties
        Public Property Color As Color
        Public Property Font As System.Drawing.Font
    End Class

    Public Class Position
        Public Property Auto As Boolean = True
        Public Property X As Single
        Public Property Y As Single
        Public Property AlignedPosition As AlignedPositions
    End Class

    Public Class Dimensions
        ''' <summary>
        ''' Margins and Paddings start as Nothing in this stub, so setting a side such as
        ''' Margins.Top before assigning a ChartMargins throws a NullReferenceException; the
        ''' library's Dimensions already holds margins and paddings whose sides can be set directly.
        ''' </summary>
        Public Property Margins As ChartMargins
        Public Property Paddings As ChartPaddings
    End Class

    ''' <summary>The appearance settings of any chart element; each part is made when first read.</summary>
    Public Class ChartAppearance
        Public Property Color As Color
        Public Property Visible As Boolean = True
        Public Property Width As Single
        Public Property RotationAngle As Single
        Public Property Figure As String = ""
        Public Property Exploded As Boolean
        Public Property Distance As Integer
        Public Property LegendDisplayMode As ChartSeriesLegendDisplayMode
        Public ReadOnly Property FillStyle As New FillStyle
        Public ReadOnly Property TextProperties As New TextProperties
        Public ReadOnly Property Position As New Position
        Public ReadOnly Property Dimensions As New Dimensions

        Private _partes As New Dictionary(Of String, ChartAppearance)

        Private Function Parte(nombre As String) As ChartAppearance
            If Not _partes.ContainsKey(nombre) Then _partes(nombre) = New ChartAppearance
            Return _partes(nombre)
        End Function

        Public ReadOnly Property Border As ChartAppearance
            Get
                Return Parte("Border")
            End Get
        End Property

        Public ReadOnly Property TextAppearance As ChartAppearance
            Get
                Return Parte("TextAppearance")
            End Get
        End Property

        Public ReadOnly Property LabelAppearance As ChartAppearance
            Get
                Return Parte("LabelAppearance")
            End Get
        End Property

        Public ReadOnly Property MajorGridLines As ChartAppearance
            Get
                Return Parte("MajorGridLines")
            End Get
        End Property

        Public ReadOnly Property MinorGridLines As ChartAppearance
            Get
                Return Parte("MinorGridLines")
            End Get
        End Property

        Public ReadOnly Property MajorTick As ChartAppearance
            Get
                Return Parte("MajorTick")
            End Get
        End Property

        Public ReadOnly Property MinorTick As ChartAppearance
            Get
                Return Parte("MinorTick")
            End Get
        End Property

        Public ReadOnly Property ItemMarkerAppearance As ChartAppearance
            Get
                Return Parte("ItemMarkerAppearance")
            End Get
        End Property

        Public ReadOnly Property ItemTextAppearance As ChartAppearance
            Get
                Return Parte("ItemTextAppearance")
            End Get
        End Property
    End Class

End Namespace
