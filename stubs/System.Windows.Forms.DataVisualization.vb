' Stands in for the chart control of System.Windows.Forms.DataVisualization (namespace
' System.Windows.Forms.DataVisualization.Charting), which Mono leaves unimplemented: a WinForms control that
' keeps its chart areas, legends, series and data source as the code sets them and paints, as plain text, its
' series' names and points and its data source's items. No axes, no plotting, no data binding.
Imports System.ComponentModel

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class ChartArea
        Public Property Name As String = ""
    End Class

    Public Class Legend
        Public Property Name As String = ""
    End Class

    ''' <summary>A series, with the names of the chart area and the legend it goes to.</summary>
    Public Class Series
        Public Property Name As String = ""
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property LegendText As String = ""
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    ''' <summary>A point of a series: its X value and its Y values.</summary>
    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)

        Public Function AddXY(xValue As Object, ParamArray yValue As Object()) As Integer
            Add(New DataPoint With {.XValue = Convert.ToDouble(xValue), .YValues = yValue.Select(Function(y) Convert.ToDouble(y)).ToArray})
            Return Count - 1
        End Function
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private mDataSource As Object

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As New List(Of Series)

        Public Property DataSource As Object
            Get
                Return mDataSource
            End Get
            Set(value As Object)
                mDataSource = value
                Invalidate()
            End Set
        End Property

        Public Sub New()
            BackColor = Color.White
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ''' <summary>One line a series (its legend text, else its name, then its points), then one a data source item (its text).</summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim Lineas = Series.Select(Function(s) If(s.LegendText <> "", s.LegendText, s.Name) &
                                           String.Concat(s.Points.Select(Function(p) $" {p.XValue}: {String.Join("; ", p.YValues)}"))).ToList
            If TypeOf mDataSource Is IEnumerable AndAlso TypeOf mDataSource IsNot String Then
                Lineas.AddRange(CType(mDataSource, IEnumerable).Cast(Of Object).Select(Function(o) Convert.ToString(o)))
            End If
            TextRenderer.DrawText(e.Graphics, String.Join(Environment.NewLine, Lineas), Font, ClientRectangle, ForeColor,
                                  TextFormatFlags.Left Or TextFormatFlags.Top Or TextFormatFlags.WordBreak)
        End Sub
    End Class

End Namespace
