' Builds the crosstab data for a stock analysis report and rebuilds it when the supplier selection
' changes. Three product sources (stocked rows, product quantities and products with no stock) are
' projected into one row shape, merged, summed per product and joined to lstCompletoProd. Shortage
' and surplus are then computed from each product's branch minimum and maximum. The
' ItemDataBinding handler filters the three lists by the chosen suppliers before calling
' CargarDataSource, and keeps the last selection in lstProvSelec between bindings.
Imports Telerik.Reporting
Imports modFunciones
Imports Telerik.WinControls.UI
Imports modRecursos
Imports modEntities
Imports Telerik.Drawing
Imports modWebServices
Imports modFiscal
Imports modEstilos
Imports System.Text.RegularExpressions
Imports modPermisos
Imports System.Linq
Imports modEntidad

Imports System.Runtime.CompilerServices

Partial Public Class rptAnalisisDeStock
    Inherits Telerik.Reporting.Report

    Private Sub CargarDataSource(ByVal lstProdStk As List(Of producto_stk), ByVal lstPC As List(Of producto_cantidad), ByVal lstProdSinStock As List(Of producto))

        ' Stocked rows are matched to the shared rubro list, so a row whose rubro_id is missing
        ' from lst_Rubro is dropped here; only these rows carry a real supplier id and stock row
        ' id.
        Dim lstJuntoProductos = (From p As producto_stk In lstProdStk Join r As Rubro In ClsEnumerados.Instancia.lst_Rubro On p.rubro_id Equals r.id
                                 Select New With {.Orden = r.vOrden, .producto_id = p.producto_id, .producto_stk_id = p.id, .rubro_id = p.rubro_id, .nombrerubro = r.v_NombreRubrosPadres, .producto_desc = p.descripcion, .v_CodigoBarra = p.v_CodigoBarra, .cantidad = CDec(p.cantidad), .stockminimo = p.get_vStockminimo(sucursal_id), .proveedor_id = p.proveedor_id, .proveedor = p.vNombreProveedorCatalogo, .marca = p.v_Marca, .cantfotos = p.lst_Foto.Count}).ToList
        ' Every projection must keep the same property names, types and order so all three share
        ' one anonymous type; otherwise the AddRange calls below would not compile.
        Dim lstJuntoProductos2 = (From p In lstPC
                                  Select New With {.Orden = p.Producto.Rubro.vOrden, .producto_id = p.producto_id, .producto_stk_id = 0, .rubro_id = p.Producto.rubro_id, .nombrerubro = p.Producto.Rubro.v_NombreRubrosPadres, .producto_desc = p.Producto.descripcion, .v_CodigoBarra = p.Producto.v_CodigoBarra, .cantidad = p.cantidad, .stockminimo = p.Producto.get_vStockminimo(sucursal_id), .proveedor_id = 0,
                           .proveedor = p.Producto.vNombreProveedorCatalogo, .marca = p.Producto.v_Marca, .cantfotos = p.Producto.lst_Foto.Count}).ToList
        Dim lstJuntoProductos3 = (From p In lstProdSinStock
                                  Select New With {.Orden = p.Rubro.vOrden, .producto_id = p.id, .producto_stk_id = 0, .rubro_id = p.rubro_id, .nombrerubro = p.Rubro.v_NombreRubrosPadres, .producto_desc = p.descripcion, .v_CodigoBarra = p.v_CodigoBarra, .cantidad = 0D, .stockminimo = p.get_vStockminimo(sucursal_id), .proveedor_id = 0,
                           .proveedor = p.vNombreProveedorCatalogo, .marca = p.v_Marca, .cantfotos = p.lst_Foto.Count}).ToList

        ' Stocked rows stay first, so Group.First below takes its Orden, proveedor_id and
        ' producto_stk_id from a stocked row whenever the product has one.
        lstJuntoProductos.AddRange(lstJuntoProductos3)
        lstJuntoProductos.AddRange(lstJuntoProductos2)


        ' Rows are summed per product, and products absent from lstCompletoProd drop out through
        ' the join. Surplus applies only when a maximum is set: for example, a maximum of 50 with
        ' a total of 70 gives 20, while a maximum of 0 gives 0.
        Crosstab1.DataSource = (From p In lstJuntoProductos
                                Group p By p.producto_id Into Group, TotCantidad = Sum(p.cantidad)
                                Join prod In lstCompletoProd On Group.First.producto_id Equals prod.id
                                Select Group, TotCantidad, p = prod, stockminimo = prod.get_vStockminimo(sucursal_id), stockmaximo = prod.get_vStockmaximo(sucursal_id)
                                Select TotCantidad, stockminimo, stockmaximo, cantidadFaltante = getCantidadFaltante(TotCantidad, stockminimo, stockmaximo), cantidadSobrante = If(stockmaximo <> 0 AndAlso TotCantidad > stockmaximo, TotCantidad - stockmaximo, 0), p.descripcion, Group.First.Orden, Group.First.proveedor_id, Group.First.producto_id, Group.First.producto_stk_id, nombrerubro = p.Rubro.descripcion, p.rubro_id, p.v_CodigoBarra, p.vNombreProveedorCatalogo, p.v_Marca, p.lst_Foto.Count).ToList
    End Sub

    Private Sub rptStockMinimo_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        Dim lstProvSelecNuevas As List(Of Integer)
        ' Filtering runs only while the supplier parameter is shown; otherwise the data source is
        ' left as it is.
        If Me.ReportParameters("parProveedor").Visible Then
            Dim processingReport = DirectCast(sender, Telerik.Reporting.Processing.Report)
            lstProvSelecNuevas = New List(Of Integer)
            Dim proveedoresElegidos = processingReport.Parameters("parProveedor").Value
            For Each proveedorId In proveedoresElegidos
                lstProvSelecNuevas.Add(CInt(proveedorId))
            Next

            Dim lstProvSinSelec As New List(Of Integer)
            ' The list is rebuilt only when the selection differs from the previous one, by count
            ' or by an old id missing from the new list.
            If lstProvSelec.Count <> lstProvSelecNuevas.Count OrElse lstProvSelec.Except(lstProvSelecNuevas).ToList.Count > 0 Then
                ' Storing the new selection makes the next binding with the same choice skip the
                ' rebuild.
                lstProvSelec = lstProvSelecNuevas

                ' A row is kept if any of its product's suppliers is selected; a product without
                ' supplier counts as "Sin Proveedor" (id 0). An empty selection empties the report.
                Dim lstPCAUX = (From p1 In lstPC
                                Where p1.Producto.vLstProvedores.DefaultIfEmpty(New proveedor).Any(Function(x) lstProvSelec.Exists(Function(y) y = x.id))
                                ).ToList
                Dim lstProdStkAUX = (From p1 In lstProdStk
                                     Where p1.Producto.vLstProvedores.DefaultIfEmpty(New proveedor).Any(Function(x) lstProvSelec.Exists(Function(y) y = x.id))
                                     ).ToList
                Dim lstProdSinStockAUX = (From p1 In lstProdSinStock
                                          Where p1.vLstProvedores.DefaultIfEmpty(New proveedor).Any(Function(x) lstProvSelec.Exists(Function(y) y = x.id))
                                          ).ToList
                CargarDataSource(lstProdStkAUX, lstPCAUX, lstProdSinStockAUX)

            End If
        End If
    End Sub

    ''' <summary>
    ''' A limit of 0 counts as unset and yields no shortage. With mode 0 and a minimum of 10, a
    ''' total of 4 gives 6. With mode 1 and a maximum of 30, the same total gives 26.
    ''' </summary>
    Private Function getCantidadFaltante(cantTotal As Decimal, stockMinimo As Decimal, stockMaximo As Decimal) As Decimal
        Dim cantidadFaltante As Decimal = 0
        'forma del calculo Minimo, faltante, pedir lo que falta
        If formaCalculoStockFaltante = 0 Then
            cantidadFaltante = If(stockMinimo <> 0 AndAlso cantTotal < stockMinimo, stockMinimo - cantTotal, 0)
            'forma de calculo Maximo
        ElseIf formaCalculoStockFaltante = 1 Then
            cantidadFaltante = If(stockMaximo <> 0 AndAlso cantTotal < stockMaximo, stockMaximo - cantTotal, 0)
        End If
        ' Any mode other than 0 or 1 returns 0.
        Return cantidadFaltante
    End Function


End Class
