' Stands in for Telerik Reporting (Telerik.Reporting.Processing): processes a report and renders it as a plain
' text listing. Processing raises NeedDataSource where a handler exists and no data source is set, then
' ItemDataBinding and ItemDataBound on the report and on each data item, with the processing objects below as
' senders. The listing holds each text item's and barcode's value in section order (a plain parameter reference as the
' parameter's value) and the rows of every data source, with each plain field reference of the data item's or detail
' section's text items that no row has, as the real renderer flags that cell. No layout, no other expression, no PDF.
Imports System.Reflection
Imports System.Text

Namespace Telerik.Reporting.Processing

    ''' <summary>A report item while it is processed: its definition and the report it belongs to.</summary>
    Public Class ReportItemBase
        Public ReadOnly Property ItemDefinition As Telerik.Reporting.ReportItemBase
        Public ReadOnly Property Report As Report

        Friend Sub New(definicion As Telerik.Reporting.ReportItemBase, report As Report)
            ItemDefinition = definicion
            Me.Report = If(report, TryCast(Me, Report))
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return ItemDefinition.Name
            End Get
        End Property
    End Class

    ''' <summary>A data item while it is processed; a handler may give it its data source.</summary>
    Public Class DataItem
        Inherits ReportItemBase

        Public Property DataSource As Object

        Friend Sub New(definicion As Telerik.Reporting.ReportItemBase, report As Report)
            MyBase.New(definicion, report)
        End Sub
    End Class

    Public Class Table
        Inherits DataItem

        Friend Sub New(definicion As Telerik.Reporting.ReportItemBase, report As Report)
            MyBase.New(definicion, report)
        End Sub
    End Class

    ''' <summary>A parameter's current value as handlers read it.</summary>
    Public Class Parameter
        Public Property Name As String
        Public Property Value As Object
    End Class

    ''' <summary>
    ''' A report while it is processed, with its parameters' current values: a multivalue one's as an object array (on the
    ''' definition too, unless the code set there an array of the parameter's type or of objects), all its available values when none is set;
    ''' a single-valued one's as the first of an array the code set on it.
    ''' </summary>
    Public Class Report
        Inherits DataItem

        Public ReadOnly Property Parameters As New Dictionary(Of String, Parameter)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(definicion As Telerik.Reporting.Report)
            MyBase.New(definicion, Nothing)
            For Each p In definicion.ReportParameters
                Dim v = p.Value
                If p.MultiValue AndAlso v Is Nothing AndAlso TypeOf p.AvailableValues.DataSource Is IEnumerable AndAlso Not String.IsNullOrEmpty(p.AvailableValues.ValueMember) Then
                    v = CType(p.AvailableValues.DataSource, IEnumerable).Cast(Of Object)().Select(Function(o) o.GetType().GetProperty(p.AvailableValues.ValueMember, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(o)).ToArray()
                End If
                If p.MultiValue AndAlso v IsNot Nothing Then
                    If TypeOf v Is IEnumerable AndAlso TypeOf v IsNot String Then
                        v = CType(v, IEnumerable).Cast(Of Object)().ToArray()
                    Else
                        v = New Object() {v}
                    End If
                    If TypeOf p.Value IsNot Array OrElse (p.Type = Telerik.Reporting.ReportParameterType.String AndAlso TypeOf p.Value IsNot Object()) Then p.Value = v
                End If
                If Not p.MultiValue AndAlso TypeOf v Is Array Then v = CType(v, Array).Cast(Of Object)().FirstOrDefault()
                Parameters(p.Name) = New Parameter With {.Name = p.Name, .Value = v}
            Next
        End Sub
    End Class

    ''' <summary>The rendered document.</summary>
    Public Class RenderingResult
        Public Property DocumentBytes As Byte()
        Public Property Extension As String
        Public Property MimeType As String = "text/plain"
        Public Property DocumentName As String
        Public Property Errors As Exception() = New Exception() {}

        Public ReadOnly Property HasErrors As Boolean
            Get
                Return Errors.Length > 0
            End Get
        End Property
    End Class

    ''' <summary>Processes reports and renders their listing.</summary>
    Public Class ReportProcessor

        ''' <summary>The listing of the source's document as UTF-8 bytes, with the format's extension.</summary>
        Public Function RenderReport(format As String, reportSource As Telerik.Reporting.ReportSource, deviceInfo As Hashtable) As RenderingResult
            Dim r As New RenderingResult With {.Extension = If(String.IsNullOrEmpty(format), "txt", format.ToLowerInvariant())}
            Try
                Dim doc = reportSource.Documento
                r.DocumentName = doc.DocumentName
                r.DocumentBytes = Encoding.UTF8.GetBytes(Listar(doc))
            Catch ex As Exception
                r.Errors = New Exception() {ex}
                r.DocumentBytes = New Byte() {}
            End Try
            Return r
        End Function

        ''' <summary>Processes a report or a report book and returns its listing.</summary>
        Public Shared Function Listar(doc As Telerik.Reporting.IReportDocument) As String
            Dim sb As New StringBuilder
            Dim libro = TryCast(doc, Telerik.Reporting.ReportBook)
            If libro IsNot Nothing Then
                For Each rpt In libro.Reports.Concat(libro.ReportSources.Select(Function(f) TryCast(f.Documento, Telerik.Reporting.Report)).Where(Function(r) r IsNot Nothing))
                    ProcesarReporte(rpt, sb, "")
                Next
            ElseIf doc IsNot Nothing Then
                ProcesarReporte(DirectCast(doc, Telerik.Reporting.Report), sb, "")
            End If
            Return sb.ToString()
        End Function

        Private Shared Sub ProcesarReporte(def As Telerik.Reporting.Report, sb As StringBuilder, sangria As String)
            Dim pr As New Report(def)
            If def.DataSource Is Nothing AndAlso def.TieneNeedDataSource Then def.OnNeedDataSource(pr)
            def.OnItemDataBinding(pr)
            sb.AppendLine(sangria & "[" & def.Name & "]")
            Dim secciones = def.Items.OfType(Of Telerik.Reporting.SectionBase)().ToList()
            Dim orden = {GetType(Telerik.Reporting.PageHeaderSection), GetType(Telerik.Reporting.ReportHeaderSection),
                         GetType(Telerik.Reporting.GroupHeaderSection), GetType(Telerik.Reporting.DetailSection),
                         GetType(Telerik.Reporting.GroupFooterSection), GetType(Telerik.Reporting.ReportFooterSection),
                         GetType(Telerik.Reporting.PageFooterSection)}
            For Each t In orden
                For Each s In secciones.Where(Function(x) x.GetType() Is t)
                    If Not s.Visible Then Continue For
                    Dim ps As New ReportItemBase(s, pr)
                    s.OnItemDataBinding(ps)
                    If t Is GetType(Telerik.Reporting.DetailSection) Then
                        ListarFilas(If(pr.DataSource, def.DataSource), s, sb, sangria & "  ")
                    End If
                    ListarItems(s, pr, sb, sangria & "  ")
                    s.OnItemDataBound(ps)
                Next
            Next
            def.OnItemDataBound(pr)
        End Sub

        Private Shared Sub ListarItems(contenedor As Telerik.Reporting.ReportItemBase, pr As Report, sb As StringBuilder, sangria As String)
            For Each item In contenedor.Items
                If Not item.Visible OrElse Not item.Style.Visible Then Continue For
                If TypeOf item Is Telerik.Reporting.TextItemBase OrElse TypeOf item Is Telerik.Reporting.Barcode Then
                    Dim valor = If(TypeOf item Is Telerik.Reporting.Barcode, DirectCast(item, Telerik.Reporting.Barcode).Value, DirectCast(item, Telerik.Reporting.TextItemBase).Value)
                    Dim m = System.Text.RegularExpressions.Regex.Match(If(valor, ""), "^=\s*Parameters\.(\w+)\.Value\s*$")
                    If m.Success AndAlso pr.Parameters.ContainsKey(m.Groups(1).Value) Then valor = Texto(pr.Parameters(m.Groups(1).Value).Value)
                    sb.AppendLine(sangria & item.Name & ": " & valor)
                ElseIf TypeOf item Is Telerik.Reporting.DataItem Then
                    ProcesarDataItem(DirectCast(item, Telerik.Reporting.DataItem), pr, sb, sangria)
                ElseIf TypeOf item Is Telerik.Reporting.SubReport Then
                    Dim fuente = DirectCast(item, Telerik.Reporting.SubReport).ReportSource
                    Dim sub_ = If(fuente Is Nothing, Nothing, TryCast(fuente.Documento, Telerik.Reporting.Report))
                    If sub_ IsNot Nothing Then ProcesarReporte(sub_, sb, sangria)
                Else
                    ListarItems(item, pr, sb, sangria)
                End If
            Next
        End Sub

        Private Shared Sub ProcesarDataItem(def As Telerik.Reporting.DataItem, pr As Report, sb As StringBuilder, sangria As String)
            Dim proc As DataItem = If(TypeOf def Is Telerik.Reporting.Table, New Table(def, pr), New DataItem(def, pr))
            If def.DataSource Is Nothing AndAlso def.TieneNeedDataSource Then def.OnNeedDataSource(proc)
            def.OnItemDataBinding(proc)
            sb.AppendLine(sangria & "[" & def.Name & "]")
            ListarFilas(If(proc.DataSource, def.DataSource), def, sb, sangria & "  ")
            Dim grafico = TryCast(def, Telerik.Reporting.Chart)
            If grafico IsNot Nothing Then
                For Each serie In grafico.Series
                    sb.AppendLine(sangria & "  " & serie.Name & ": " &
                                  String.Join(" | ", serie.Items.Select(Function(i) i.Name & "=" & i.YValue.ToString(Globalization.CultureInfo.InvariantCulture))))
                Next
            End If
            def.OnItemDataBound(proc)
        End Sub

        ''' <summary>One line of column names, then one line a row, then each field the container's text items read that no row has.</summary>
        Private Shared Sub ListarFilas(fuente As Object, contenedor As Telerik.Reporting.ReportItemBase, sb As StringBuilder, sangria As String)
            Dim ods = TryCast(fuente, Telerik.Reporting.ObjectDataSource)
            If ods IsNot Nothing Then fuente = LeerObjectDataSource(ods)
            If TypeOf fuente Is DataSet AndAlso DirectCast(fuente, DataSet).Tables.Count > 0 Then fuente = DirectCast(fuente, DataSet).Tables(0)
            If TypeOf fuente Is DataTable Then fuente = DirectCast(fuente, DataTable).DefaultView
            If fuente Is Nothing Then Return
            Dim filas As IEnumerable = If(TypeOf fuente Is IEnumerable AndAlso TypeOf fuente IsNot String, DirectCast(fuente, IEnumerable), New Object() {fuente})
            Dim columnas As List(Of String) = Nothing
            Dim lista As New List(Of Object)
            For Each fila In filas
                lista.Add(fila)
                Dim celdas = Valores(fila)
                If columnas Is Nothing Then
                    columnas = celdas.Keys.ToList()
                    sb.AppendLine(sangria & String.Join(" | ", columnas))
                End If
                sb.AppendLine(sangria & String.Join(" | ", celdas.Values))
            Next
            If columnas Is Nothing Then Return
            For Each campo In Campos(contenedor).Distinct(StringComparer.OrdinalIgnoreCase)
                If Not lista.Any(Function(f) TieneCampo(f, campo)) Then sb.AppendLine(sangria & "campo sin definir: " & campo)
            Next
        End Sub

        ''' <summary>The plain field references (=Fields.A.B, =Name) of the visible text items in the container, not in its data items or subreports.</summary>
        Private Shared Iterator Function Campos(contenedor As Telerik.Reporting.ReportItemBase) As IEnumerable(Of String)
            For Each item In contenedor.Items
                If Not item.Visible OrElse TypeOf item Is Telerik.Reporting.DataItem OrElse TypeOf item Is Telerik.Reporting.SubReport Then Continue For
                If TypeOf item Is Telerik.Reporting.TextItemBase Then
                    Dim m = System.Text.RegularExpressions.Regex.Match(If(DirectCast(item, Telerik.Reporting.TextItemBase).Value, ""), "^=\s*(?:Fields\.([A-Za-z_]\w*(?:\.[A-Za-z_]\w*)*)|([A-Za-z_]\w*))\s*$")
                    If m.Success Then Yield m.Groups(1).Value & m.Groups(2).Value
                End If
                For Each c In Campos(item)
                    Yield c
                Next
            Next
        End Function

        ''' <summary>Whether the row has the field: a DataRow's column or a public property, each part of A.B on the one before (by its type where that is empty).</summary>
        Private Shared Function TieneCampo(fila As Object, campo As String) As Boolean
            Dim v = fila
            Dim t As Type = Nothing
            For Each parte In campo.Split("."c)
                If TypeOf v Is DataRowView Then v = DirectCast(v, DataRowView).Row
                If TypeOf v Is DataRow Then
                    If Not DirectCast(v, DataRow).Table.Columns.Contains(parte) Then Return False
                    v = DirectCast(v, DataRow)(parte)
                    t = Nothing
                    Continue For
                End If
                If v IsNot Nothing Then t = v.GetType()
                If t Is Nothing Then Return False
                Dim p = t.GetProperties(BindingFlags.Public Or BindingFlags.Instance).FirstOrDefault(Function(x) String.Equals(x.Name, parte, StringComparison.OrdinalIgnoreCase) AndAlso x.GetIndexParameters().Length = 0)
                If p Is Nothing Then Return False
                t = p.PropertyType
                Try
                    v = If(v Is Nothing, Nothing, p.GetValue(v))
                Catch ex As Exception
                    v = Nothing
                End Try
            Next
            Return True
        End Function

        Private Shared Function LeerObjectDataSource(ods As Telerik.Reporting.ObjectDataSource) As Object
            If String.IsNullOrEmpty(ods.DataMember) OrElse ods.DataSource Is Nothing Then Return ods.DataSource
            Dim t = If(TypeOf ods.DataSource Is Type, DirectCast(ods.DataSource, Type), ods.DataSource.GetType())
            Dim destino = If(TypeOf ods.DataSource Is Type, Nothing, ods.DataSource)
            Dim prop = t.GetProperty(ods.DataMember)
            If prop IsNot Nothing Then Return prop.GetValue(destino)
            Dim metodo = t.GetMethods().FirstOrDefault(Function(m) m.Name = ods.DataMember AndAlso m.GetParameters().Length = ods.Parameters.Count)
            If metodo Is Nothing Then Return Nothing
            Return metodo.Invoke(destino, metodo.GetParameters().Select(Function(p) ods.Parameters.FirstOrDefault(Function(x) x.Name = p.Name)?.Value).ToArray())
        End Function

        Private Shared Function EsSimple(t As Type) As Boolean
            t = If(Nullable.GetUnderlyingType(t), t)
            Return t.IsPrimitive OrElse t.IsEnum OrElse t Is GetType(String) OrElse t Is GetType(Decimal) OrElse t Is GetType(Date) OrElse t Is GetType(TimeSpan) OrElse t Is GetType(Guid)
        End Function

        ''' <summary>A value as the listing shows it, in the program's culture; empty for Nothing and DBNull.</summary>
        Friend Shared Function Texto(v As Object) As String
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
            Return Convert.ToString(v, Globalization.CultureInfo.CurrentCulture)
        End Function

        ''' <summary>The row's values by column: a DataRow's columns or an object's public simple properties.</summary>
        Private Shared Function Valores(fila As Object) As Dictionary(Of String, String)
            Dim d As New Dictionary(Of String, String)
            If TypeOf fila Is DataRowView Then fila = DirectCast(fila, DataRowView).Row
            If TypeOf fila Is DataRow Then
                Dim dr = DirectCast(fila, DataRow)
                For Each c As DataColumn In dr.Table.Columns
                    d(c.ColumnName) = Texto(dr(c))
                Next
            ElseIf fila Is Nothing OrElse EsSimple(fila.GetType()) Then
                d("Value") = Texto(fila)
            Else
                For Each p In fila.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance)
                    If p.GetIndexParameters().Length > 0 OrElse Not p.CanRead OrElse Not (EsSimple(p.PropertyType) OrElse p.PropertyType Is GetType(Object)) Then Continue For
                    Try
                        Dim v = p.GetValue(fila)
                        If p.PropertyType Is GetType(Object) AndAlso v IsNot Nothing AndAlso Not EsSimple(v.GetType()) Then Continue For
                        d(p.Name) = Texto(v)
                    Catch ex As Exception
                        d(p.Name) = ""
                    End Try
                Next
            End If
            Return d
        End Function
    End Class

End Namespace
