' Fills and sorts the report's two crosstabs and chart each time the report binds data. The
' ItemDataBinding handler keeps the processing report in Rep and applies the sort parameters to
' both crosstabs. It then reloads Crosstab1 only when Dias changes, loads the header, fills
' Crosstab2 only when Detalle is "SI", and draws the chart only for a Producto value of length 1.
' Option Compare Text makes the "=" string tests case-insensitive, so "si" also matches "SI".
Option Compare Text

Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones
Imports MySql.Data.MySqlClient
Imports Telerik.Reporting.Charting
Imports Telerik.Reporting.Processing

Partial Public Class rptProductosDevueltosPorVendedor
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Sums VENTA quantities into cantidad and NOTA DE CREDITO quantities into
    ''' cantidadDevoluciones, with other invoice types adding 0. fechas pairs the earliest and
    ''' latest invoice date in each group.
    ''' </summary>
    Private Sub CargarCrosstab2()
        If (Rep.Parameters("Detalle").Value = "SI") Then

            ' colId is the whole-day offset from desde divided by dias, so each column covers dias days;
            ' with dias = 7, an invoice 10 days after desde falls in column 1. Lines whose branch id
            ' matches no cliente_sucursal are dropped by the join.
            Dim ranges = From fl In lstFacturaLinea Join cs In lstClienteSucursal _
                         On fl.Factura.getAdicional("cliente_sucursal_id") Equals cs.id _
                         Select fl, cs _
                         Group By cs.zona_id, cs.id, fl.producto_id, colId = DateDiff(DateInterval.Day, desde, fl.Factura.fecha) \ dias _
                         Into Group _
                         Select zona_id, id, producto_id, colId,
                             producto = Group.First.fl.Producto.cod_bar & " - " & Group.First.fl.Producto.DescMarc,
                             cantidad = Group.Sum(Function(x) IIf(x.fl.Factura.tipo_factura.Equals("VENTA"), x.fl.cantidad, 0)),
                             cantidadDevoluciones = Group.Sum(Function(x) IIf(x.fl.Factura.tipo_factura.Equals("NOTA DE CREDITO"), x.fl.cantidad, 0)),
                             fechas = Group.OrderBy(Function(x) x.fl.Factura.fecha).First.fl.Factura.fecha & " - " & Group.OrderByDescending(Function(x) x.fl.Factura.fecha).First.fl.Factura.fecha,
                             cliente = Group.First.cs.vClienteAyN & " (" & Group.First.cs.vClienteCodigo & ") ",
                             sucursal = Group.First.cs.vZonaNombre,
                             zona = Group.First.cs.Zona.codigo

            ' ToList runs the query once, so the crosstab binds to a fixed list.
            Crosstab2.DataSource = ranges.ToList
        End If

    End Sub
    Private Class Orden
        Public Property id As String
        Public Property valor As String

        ''' <summary>
        ''' The parameters have no declared type, so values are converted to String when they are
        ''' assigned.
        ''' </summary>
        Sub New(_id, _valor)
            id = _id
            valor = _valor
        End Sub
    End Class
    Private Sub CargarCriteriosDeOrdenamientoParaLasCrosstab()

        ' Clearing first keeps repeated bindings from stacking sort rules.
        Crosstab1.RowGroups.First.Sortings.Clear()
        Crosstab2.RowGroups.First.Sortings.Clear()
        ' Any value other than DESC sorts ascending.
        If Rep.Parameters("Criterio").Value = "DESC" Then
            Crosstab1.RowGroups.First.Sortings.AddRange({New Sorting(" = " & Rep.Parameters("SortColumn").Value, SortDirection.Desc)})
            Crosstab2.RowGroups.First.Sortings.AddRange({New Sorting(" = " & Rep.Parameters("SortColumn").Value, SortDirection.Desc)})
        Else
            Crosstab1.RowGroups.First.Sortings.AddRange({New Sorting(" = " & Rep.Parameters("SortColumn").Value, SortDirection.Asc)})
            Crosstab2.RowGroups.First.Sortings.AddRange({New Sorting(" = " & Rep.Parameters("SortColumn").Value, SortDirection.Asc)})
        End If

        ' Rows with equal primary sort values fall back to producto ascending.
        Crosstab1.RowGroups.First.Sortings.AddRange({New Sorting(" = " & "producto", SortDirection.Asc)})
        Crosstab2.RowGroups.First.Sortings.AddRange({New Sorting(" = " & "producto", SortDirection.Asc)})
    End Sub
    Private Sub rptProductosDevueltosPorVendedor_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        ' Rep must be set before the calls below, because they read parameters through it.
        Rep = sender

        CargarCriteriosDeOrdenamientoParaLasCrosstab()

        ' Crosstab1 is reloaded only when Dias differs from the stored dias; dias starts at 7.
        If CInt(Rep.Parameters("Dias").Value) <> dias Then
            dias = Rep.Parameters("Dias").Value

            CargarCrosstab1()
        End If

        CargarCabecera()

        If (Rep.Parameters("Detalle").Value = "SI") Then
            CargarCrosstab2()
            Crosstab2.Visible = True
        Else
            Crosstab2.Visible = False
        End If


        ' Graficar runs only for a length of 1; any other length just hides the chart.
        If Rep.Parameters("Producto").Value.length = 1 Then
            Graficar()
            Chart1.Visible = True
        Else
            Chart1.Visible = False
        End If

    End Sub
End Class
