' Stands in for Telerik Reporting (Telerik.Reporting): the report object model that the report classes build
' in InitializeComponent. It keeps what the code sets (items, values, styles, data sources, parameters,
' groups) and raises the events the code handles when Processing.ReportProcessor processes a report.
' Nothing is laid out or drawn, and no expression is evaluated.
Imports System.ComponentModel
Imports Telerik.Reporting.Drawing

Namespace Telerik.Reporting

    ''' <summary>A report or a report book: what a viewer or a report source holds.</summary>
    Public Interface IReportDocument
        ReadOnly Property DocumentName As String
    End Interface

    ''' <summary>What a toggle action can show or hide.</summary>
    Public Interface IActionTarget
    End Interface

    ''' <summary>The base of every report item, section and report: name, style, children and binding events.</summary>
    Public MustInherit Class ReportItemBase
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Property StyleName As String = ""
        Public ReadOnly Property Style As New Style

        ''' <summary>The same switch as Style.Visible.</summary>
        Public Property Visible As Boolean
            Get
                Return Style.Visible
            End Get
            Set(value As Boolean)
                Style.Visible = value
            End Set
        End Property
        Public ReadOnly Property Items As ItemCollection
        Public ReadOnly Property Bindings As New List(Of Binding)
        Public ReadOnly Property ConditionalFormatting As New List(Of FormattingRule)
        Public Property Parent As ReportItemBase

        Public Event ItemDataBinding As EventHandler
        Public Event ItemDataBound As EventHandler

        Protected Sub New()
            Items = New ItemCollection(Me)
        End Sub

        ''' <summary>The report this item belongs to.</summary>
        Public ReadOnly Property Report As Report
            Get
                Dim i As ReportItemBase = Me
                While i IsNot Nothing AndAlso TypeOf i IsNot Report
                    i = i.Parent
                End While
                Return DirectCast(i, Report)
            End Get
        End Property

        Protected Friend Overridable Sub OnItemDataBinding(sender As Object)
            RaiseEvent ItemDataBinding(sender, EventArgs.Empty)
        End Sub

        Protected Friend Overridable Sub OnItemDataBound(sender As Object)
            RaiseEvent ItemDataBound(sender, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Overrides Function ToString() As String
            Return Name
        End Function
    End Class

    ''' <summary>The children of a report, section or panel, in the order added.</summary>
    Public Class ItemCollection
        Inherits ObjectModel.Collection(Of ReportItemBase)

        Private ReadOnly _owner As ReportItemBase

        Public Sub New(owner As ReportItemBase)
            _owner = owner
        End Sub

        Public Sub AddRange(items As IEnumerable(Of ReportItemBase))
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As ReportItemBase)
            item.Parent = _owner
            MyBase.InsertItem(index, item)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As ReportItemBase)
            item.Parent = _owner
            MyBase.SetItem(index, item)
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As ReportItemBase
            Get
                Return Me.FirstOrDefault(Function(i) String.Equals(i.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        ''' <summary>The items named so, here or (recursive) anywhere below.</summary>
        Public Function Find(name As String, recursive As Boolean) As ReportItemBase()
            Dim r As New List(Of ReportItemBase)
            For Each i In Me
                If String.Equals(i.Name, name, StringComparison.OrdinalIgnoreCase) Then r.Add(i)
                If recursive Then r.AddRange(i.Items.Find(name, True))
            Next
            Return r.ToArray()
        End Function
    End Class

    Public Enum AnchoringStyles
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    Public Enum DockingStyle
        None
        Top
        Bottom
        Left
        Right
        Fill
    End Enum

    ''' <summary>An item placed in a section or panel.</summary>
    Public MustInherit Class ReportItem
        Inherits ReportItemBase
        Implements IActionTarget

        Public Property Location As PointU
        Public Property Size As SizeU
        Public Property Anchoring As AnchoringStyles
        Public Property Docking As DockingStyle
        Public Property Action As Action
        Public Property KeepTogether As Boolean = True

        Public Property Left As Unit
            Get
                Return Location.X
            End Get
            Set(value As Unit)
                Location = New PointU(value, Location.Y)
            End Set
        End Property

        Public Property Top As Unit
            Get
                Return Location.Y
            End Get
            Set(value As Unit)
                Location = New PointU(Location.X, value)
            End Set
        End Property

        Public Property Width As Unit
            Get
                Return Size.Width
            End Get
            Set(value As Unit)
                Size = New SizeU(value, Size.Height)
            End Set
        End Property

        Public Property Height As Unit
            Get
                Return Size.Height
            End Get
            Set(value As Unit)
                Size = New SizeU(Size.Width, value)
            End Set
        End Property

        Public ReadOnly Property Right As Unit
            Get
                Return Left + Width
            End Get
        End Property

        Public ReadOnly Property Bottom As Unit
            Get
                Return Top + Height
            End Get
        End Property
    End Class

    ''' <summary>An item that shows a text value.</summary>
    Public MustInherit Class TextItemBase
        Inherits ReportItem

        Public Property Value As String = ""
        Public Property Format As String = ""
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property Multiline As Boolean
        Public Property TextWrap As Boolean = True
        Public Property Angle As Double
    End Class

    Public Class TextBox
        Inherits TextItemBase
    End Class

    Public Class HtmlTextBox
        Inherits TextItemBase
    End Class

    Public Class CheckBox
        Inherits TextItemBase

        Public Property Text As String = ""
    End Class

    Public Class PictureBox
        Inherits ReportItem

        Public Property Value As Object
        Public Property Sizing As ImageSizeMode
        Public Property MimeType As String = ""
    End Class

    Public Class Panel
        Inherits ReportItem

        Public Property CanShrink As Boolean
    End Class

    Public Class Shape
        Inherits ReportItem

        Public Property ShapeType As Drawing.Shapes.ShapeBase
        Public Property Stretch As Boolean
    End Class

    Public Class Barcode
        Inherits ReportItem

        Public Enum SymbologyType
            Code128
            Code128A
            Code128B
            Code128C
            Code39
            EAN13
        End Enum

        Public Property Value As String = ""
        Public Property Symbology As SymbologyType
        Public Property Encoder As Barcodes.Encoder
        Public Property ShowText As Boolean = True
        Public Property Stretch As Boolean
        Public Property [Module] As Unit
    End Class

    ''' <summary>A report shown inside another.</summary>
    Public Class SubReport
        Inherits ReportItem

        Public Property ReportSource As ReportSource
    End Class

    ''' <summary>An item bound to its own data source.</summary>
    Public MustInherit Class DataItem
        Inherits ReportItem

        Public Property DataSource As Object
        Public ReadOnly Property Filters As New FilterCollection
        Public ReadOnly Property Sortings As New SortingCollection

        Public Event NeedDataSource As EventHandler

        Protected Friend ReadOnly Property TieneNeedDataSource As Boolean
            Get
                Return NeedDataSourceEvent IsNot Nothing
            End Get
        End Property

        Protected Friend Sub OnNeedDataSource(sender As Object)
            RaiseEvent NeedDataSource(sender, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A table: body cells, row and column groups.</summary>
    Public Class Table
        Inherits DataItem

        Public ReadOnly Property Body As New TableBody
        Public ReadOnly Property Corner As New TableBody
        Public ReadOnly Property ColumnGroups As New TableGroupCollection
        Public ReadOnly Property RowGroups As New TableGroupCollection
        Public Property ColumnHeadersPrintOnEveryPage As Boolean
        Public Property RowHeadersPrintOnEveryPage As Boolean
    End Class

    Public Class Crosstab
        Inherits Table
    End Class

    ''' <summary>The cells of a table, by row and column.</summary>
    Public Class TableBody
        Public ReadOnly Property Columns As New List(Of TableBodyColumn)
        Public ReadOnly Property Rows As New List(Of TableBodyRow)
        Public ReadOnly Property Cells As New Dictionary(Of Tuple(Of Integer, Integer), ReportItemBase)

        Public Sub SetCellContent(row As Integer, column As Integer, item As ReportItemBase, Optional rowSpan As Integer = 1, Optional columnSpan As Integer = 1)
            Cells(Tuple.Create(row, column)) = item
        End Sub

        Public Function GetCellContent(row As Integer, column As Integer) As ReportItemBase
            Dim item As ReportItemBase = Nothing
            Cells.TryGetValue(Tuple.Create(row, column), item)
            Return item
        End Function
    End Class

    Public Class TableBodyColumn
        Public Property Width As Unit

        Public Sub New()
        End Sub

        Public Sub New(width As Unit)
            Me.Width = width
        End Sub
    End Class

    Public Class TableBodyRow
        Public Property Height As Unit

        Public Sub New()
        End Sub

        Public Sub New(height As Unit)
            Me.Height = height
        End Sub
    End Class

    Public Enum GroupKeepTogether
        None
        FirstDetail
        All
    End Enum

    ''' <summary>A row or column group of a table.</summary>
    Public Class TableGroup
        Implements IActionTarget

        Public Property Name As String = ""
        Public Property Visible As Boolean = True
        Public Property ReportItem As ReportItemBase
        Public Property GroupKeepTogether As GroupKeepTogether
        Public ReadOnly Property ChildGroups As New TableGroupCollection
        Public ReadOnly Property Groupings As New List(Of Grouping)
        Public ReadOnly Property Sortings As New SortingCollection
        Public ReadOnly Property Filters As New FilterCollection
    End Class

    Public Class TableGroupCollection
        Inherits List(Of TableGroup)

        Default Public Overloads ReadOnly Property Item(name As String) As TableGroup
            Get
                Return Find(Function(g) g.Name = name)
            End Get
        End Property
    End Class

    ''' <summary>A group of a report, with its header and footer sections.</summary>
    Public Class Group
        Public Property Name As String = ""
        Public Property GroupHeader As GroupHeaderSection
        Public Property GroupFooter As GroupFooterSection
        Public Property GroupKeepTogether As GroupKeepTogether
        Public ReadOnly Property Groupings As New List(Of Grouping)
        Public ReadOnly Property Sortings As New SortingCollection
        Public ReadOnly Property Filters As New FilterCollection
    End Class

    Public Class Grouping
        Public Property Expression As String

        Public Sub New()
        End Sub

        Public Sub New(expression As String)
            Me.Expression = expression
        End Sub
    End Class

    Public Enum SortDirection
        Asc
        Desc
    End Enum

    Public Class Sorting
        Public Property Expression As String
        Public Property Direction As SortDirection

        Public Sub New()
        End Sub

        Public Sub New(expression As String, direction As SortDirection)
            Me.Expression = expression
            Me.Direction = direction
        End Sub

        Public Sub New(expression As String)
            Me.Expression = expression
        End Sub
    End Class

    Public Class SortingCollection
        Inherits List(Of Sorting)

        Public Overloads Sub Add(item As Sorting)
            MyBase.Add(item)
        End Sub

        Public Overloads Sub Add(expression As String, direction As SortDirection)
            MyBase.Add(New Sorting(expression, direction))
        End Sub
    End Class

    Public Enum FilterOperator
        Equal
        NotEqual
        GreaterThan
        GreaterOrEqual
        LessThan
        LessOrEqual
        [Like]
        NotLike
        [In]
        NotIn
        TopN
        BottomN
    End Enum

    Public Class Filter
        Public Property Expression As String
        Public Property [Operator] As FilterOperator
        Public Property Value As String

        Public ReadOnly Property Left As String
            Get
                Return Expression
            End Get
        End Property

        Public ReadOnly Property Right As String
            Get
                Return Value
            End Get
        End Property

        Public Sub New()
        End Sub

        Public Sub New(expression As String, [operator] As FilterOperator, value As String)
            Me.Expression = expression
            Me.Operator = [operator]
            Me.Value = value
        End Sub
    End Class

    Public Class FilterCollection
        Inherits List(Of Filter)
    End Class

    ''' <summary>A property of an item bound to an expression.</summary>
    Public Class Binding
        Public Property PropertyPath As String
        Public Property Expression As String

        Public Sub New()
        End Sub

        Public Sub New(propertyPath As String, expression As String)
            Me.PropertyPath = propertyPath
            Me.Expression = expression
        End Sub
    End Class

    ''' <summary>What happens when an item is clicked in the viewer.</summary>
    Public MustInherit Class Action
    End Class

    Public Class ToggleVisibilityAction
        Inherits Action

        Public ReadOnly Property Targets As New List(Of IActionTarget)
        Public Property DisplayExpandedMark As Boolean = True
        Public Property InitialToggleState As Boolean

        Public Sub New()
        End Sub

        Public Sub New(target As IActionTarget, initialToggleState As Boolean)
            Targets.Add(target)
            Me.InitialToggleState = initialToggleState
        End Sub
    End Class

    Public Enum PageBreak
        None
        Before
        After
        BeforeAndAfter
    End Enum

    ''' <summary>A band of the report: its items and height.</summary>
    Public MustInherit Class SectionBase
        Inherits ReportItemBase

        Public Property Height As Unit
        Public Property PageBreak As PageBreak
        Public Property KeepTogether As Boolean = True
        Public Property CanShrink As Boolean
    End Class

    Public Class PageHeaderSection
        Inherits SectionBase

        Public Property PrintOnFirstPage As Boolean = True
        Public Property PrintOnLastPage As Boolean = True
    End Class

    Public Class PageFooterSection
        Inherits SectionBase

        Public Property PrintOnFirstPage As Boolean = True
        Public Property PrintOnLastPage As Boolean = True
    End Class

    Public Class ReportHeaderSection
        Inherits SectionBase
    End Class

    Public Class ReportFooterSection
        Inherits SectionBase

        Public Property PrintAtBottom As Boolean
    End Class

    Public Class DetailSection
        Inherits SectionBase
    End Class

    Public Class GroupHeaderSection
        Inherits SectionBase

        Public Property PrintOnEveryPage As Boolean
    End Class

    Public Class GroupFooterSection
        Inherits SectionBase

        Public Property PrintOnEveryPage As Boolean
    End Class

    Public Enum PageNumberingStyle
        [Continue]
        Continuous
        ContinuousNumbering
        ResetNumbering
        ResetNumberingAndCount
    End Enum

    ''' <summary>The paper and margins of a report.</summary>
    Public Class PageSettings
        Public Property Landscape As Boolean
        Public Property PaperKind As System.Drawing.Printing.PaperKind = System.Drawing.Printing.PaperKind.A4
        Public Property PaperSize As SizeU
        Public Property Margins As New MarginsU
        Public Property ColumnCount As Integer = 1
        Public Property ColumnSpacing As Unit
        Public Property ContinuousPaper As Boolean
    End Class

    ''' <summary>A report: sections, groups, parameters and its data source.</summary>
    Public Class Report
        Inherits ReportItemBase
        Implements IReportDocument

        Public Property DataSource As Object
        Public Property Action As Action
        Public Property Width As Unit
        Public Property UnitOfMeasure As UnitType = UnitType.Cm
        Public Property PageNumberingStyle As PageNumberingStyle
        Public Property DocumentName As String = "" Implements IReportDocument.DocumentName
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property ReportParameters As New ReportParameterCollection
        Public ReadOnly Property Groups As New List(Of Group)
        Public ReadOnly Property Filters As New FilterCollection
        Public ReadOnly Property Sortings As New SortingCollection
        Public ReadOnly Property StyleSheet As New List(Of StyleRule)

        Public Event NeedDataSource As EventHandler

        Protected Friend ReadOnly Property TieneNeedDataSource As Boolean
            Get
                Return NeedDataSourceEvent IsNot Nothing
            End Get
        End Property

        Protected Friend Sub OnNeedDataSource(sender As Object)
            RaiseEvent NeedDataSource(sender, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Several reports shown as one document.</summary>
    Public Class ReportBook
        Implements IReportDocument

        Public ReadOnly Property Reports As New List(Of Report)
        ''' <summary>Where the book's further reports come from, listed after Reports.</summary>
        Public ReadOnly Property ReportSources As New List(Of ReportSource)
        Public Property DocumentName As String = "" Implements IReportDocument.DocumentName
    End Class

    ''' <summary>Where a viewer or a subreport takes its report from.</summary>
    Public MustInherit Class ReportSource
        Public MustOverride ReadOnly Property Documento As IReportDocument

        Public Shared Widening Operator CType(report As Report) As ReportSource
            Return New InstanceReportSource With {.ReportDocument = report}
        End Operator
    End Class

    ''' <summary>A report source that holds a report object.</summary>
    Public Class InstanceReportSource
        Inherits ReportSource

        Public Property ReportDocument As IReportDocument

        Public Overrides ReadOnly Property Documento As IReportDocument
            Get
                Return ReportDocument
            End Get
        End Property
    End Class

    Public Enum ReportParameterType
        [String]
        [Integer]
        Float
        [DateTime]
        [Boolean]
    End Enum

    ''' <summary>The list a parameter's value is chosen from.</summary>
    Public Class ReportParameterAvailableValues
        Public Property DataSource As Object
        Public Property ValueMember As String
        Public Property DisplayMember As String
        Public ReadOnly Property Sortings As New SortingCollection
        Public ReadOnly Property Filters As New FilterCollection
    End Class

    ''' <summary>A report parameter and its current value.</summary>
    Public Class ReportParameter
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Type As ReportParameterType
        Private _Value As Object
        ''' <summary>The value; a single-valued parameter keeps the first of an array set on it.</summary>
        Public Property Value As Object
            Get
                Return _Value
            End Get
            Set(value As Object)
                _Value = If(Not MultiValue AndAlso TypeOf value Is Array, CType(value, Array).Cast(Of Object).FirstOrDefault, value)
            End Set
        End Property
        Public Property Visible As Boolean
        Public Property MultiValue As Boolean
        Public Property AllowNull As Boolean
        Public Property AllowBlank As Boolean = True
        Public Property AutoRefresh As Boolean
        Public ReadOnly Property AvailableValues As New ReportParameterAvailableValues

        Public Sub New()
        End Sub

        Public Sub New(name As String, type As ReportParameterType, value As Object)
            Me.Name = name
            Me.Type = type
            Me.Value = value
        End Sub
    End Class

    Public Class ReportParameterCollection
        Inherits ObjectModel.Collection(Of ReportParameter)

        Default Public Overloads ReadOnly Property Item(name As String) As ReportParameter
            Get
                Return Me.FirstOrDefault(Function(p) String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Public Sub AddRange(parameters As IEnumerable(Of ReportParameter))
            For Each p In parameters
                Add(p)
            Next
        End Sub

        Public Overloads Function IndexOf(name As String) As Integer
            For i = 0 To Count - 1
                If String.Equals(Me(i).Name, name, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        Public Overloads Function Contains(name As String) As Boolean
            Return IndexOf(name) >= 0
        End Function
    End Class

    ''' <summary>A data source that reads an object's member, called with its parameters.</summary>
    Public Class ObjectDataSource
        Public Property Name As String = ""
        Public Property DataSource As Object
        Public Property DataMember As String
        Public ReadOnly Property Parameters As New List(Of ObjectDataSourceParameter)
    End Class

    Public Class ObjectDataSourceParameter
        Public Property Name As String
        Public Property Type As Type
        Public Property Value As Object

        Public Sub New(name As String, type As Type, value As Object)
            Me.Name = name
            Me.Type = type
            Me.Value = value
        End Sub
    End Class

    ''' <summary>An old-style chart item: its series and titles.</summary>
    Public Class Chart
        Inherits DataItem

        Public ReadOnly Property Series As New List(Of Charting.ChartSeries)
        Public Property DefaultType As Charting.ChartSeriesType
        Public ReadOnly Property ChartTitle As New Charting.ChartLabel
        Public ReadOnly Property PlotArea As New Charting.ChartPlotArea
        Public ReadOnly Property Legend As New Charting.ChartLegend
        Public ReadOnly Property Appearance As New Charting.Styles.ChartAppearance
        Public Property Skin As String = ""
        Public Property BitmapResolution As Single = 96
        Public Property ImageFormat As System.Drawing.Imaging.ImageFormat
    End Class

End Namespace

Namespace Telerik.Reporting.Expressions

    ''' <summary>A user aggregate: initialised, fed the values of each row, merged and read.</summary>
    Public Interface IAggregateFunction
        Sub Init()
        Sub Accumulate(values As Object())
        Sub Merge(aggregate As IAggregateFunction)
        Function GetValue() As Object
    End Interface

    ''' <summary>Names a user aggregate for the expressions.</summary>
    <AttributeUsage(AttributeTargets.Class)>
    Public Class AggregateFunctionAttribute
        Inherits Attribute

        Public ReadOnly Property Name As String
        Public Property Description As String

        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    ''' <summary>Marks a shared method as a user function for the expressions.</summary>
    <AttributeUsage(AttributeTargets.Method)>
    Public Class FunctionAttribute
        Inherits Attribute

        Public Property Name As String
        Public Property Category As String
        Public Property Description As String
    End Class

End Namespace

Namespace Telerik.Reporting.Barcodes

    ''' <summary>The symbology of a Barcode item.</summary>
    Public MustInherit Class Encoder

        Public Property ShowText As Boolean = True
    End Class

    Public Class Code128Encoder
        Inherits Encoder
    End Class

    Public Class Code11Encoder
        Inherits Encoder
    End Class

    Public Class Code25Encoder
        Inherits Encoder
    End Class

    Public Class Code25InterleavedEncoder
        Inherits Encoder
    End Class

    Public Class Code39Encoder
        Inherits Encoder
    End Class

    Public Class Code39ExtendedEncoder
        Inherits Encoder
    End Class

    Public Class Code93Encoder
        Inherits Encoder
    End Class

    Public Class Code93ExtendedEncoder
        Inherits Encoder
    End Class

    Public Class Code128AEncoder
        Inherits Encoder
    End Class

    Public Class Code128BEncoder
        Inherits Encoder
    End Class

    Public Class Code128CEncoder
        Inherits Encoder
    End Class

    Public Class CodeMSIEncoder
        Inherits Encoder
    End Class

    Public Class EAN8Encoder
        Inherits Encoder
    End Class

    Public Class EAN13Encoder
        Inherits Encoder
    End Class

    Public Class EAN128Encoder
        Inherits Encoder
    End Class

    Public Class EAN128BEncoder
        Inherits Encoder
    End Class

    Public Class EAN128CEncoder
        Inherits Encoder
    End Class

    Public Class PostnetEncoder
        Inherits Encoder
    End Class

    Public Class UPCAEncoder
        Inherits Encoder
    End Class

    Public Class UPCEEncoder
        Inherits Encoder
    End Class

    Public Class UPCSupplement2Encoder
        Inherits Encoder
    End Class

    Public Class UPCSupplement5Encoder
        Inherits Encoder
    End Class

    Public Class PDF417Encoder
        Inherits Encoder
    End Class

    Public Class QRCodeEncoder
        Inherits Encoder

        Public Property Version As Integer
        Public Property ErrorCorrectionLevel As Integer
    End Class

End Namespace
