Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Windows.Forms
Imports modEntities

Partial Public Class rptPrecioProductos
    Inherits Telerik.Reporting.Report

    Private Function getDescripcionProducto(ByVal p As producto) As String
        Dim output As String = p.descripcion 'Obtiene la descripcion inicial

        'Agrega la leyenda de UC para este producto si es que tiene la propiedad UC
        Dim lstUc As List(Of propiedad_producto) = lstPP.FindAll(Function(pp) pp.producto_id = p.id)
        ' With no matching properties the description is returned unchanged.
        If lstUc.Count > 0 Then
            ' Labels are joined without a space before the first one: "Tornillo" with values "A"
            ' and "B" gives "Tornillo(A) (B)".
            output = output & String.Join(" ", lstUc.Select(Function(x) $"({x.valor})"))
        End If

        Return output
    End Function

    Private Sub FiltraPorStockDelProducto()
        Dim lstProductoIds As New List(Of Integer)

        '0-Mover todos los ID de Producto a la listas
        lstProductoIds = lstProducto.Select(Function(p) p.id).ToList

        '1-FILTRA POR DEPOSITO Y PRODUCTO que tienen stock, dejando las listas preparadas para la siguiente función
        If lstProductoExistencia.Count > 0 Then
            '1-OBTENER LOS ID DE TODOS LOS DEPOSITOS de la Lista de Cotizaciones AGRUPADOS por Producto
            Dim lstProductoIdsWithExistencia = lstProductoExistencia.Select(Function(pe) pe.producto_id).ToList

            '3-FILTRAR la Lista de Productos Id (Cotizados) por aquellos que tienen Stock/Movimiento
            'El ProductoId(0) No existe.
            lstProductoIds = lstProductoIds.Where(Function(pid) lstProductoIdsWithExistencia.Contains(pid)).Select(Function(pid) pid).ToList
        End If

        '0-Mover todos los ID de TODOS LOS DEPOSITOS DE VENTA
        Dim lstDeposito_Sucursal_Venta_Ids As New List(Of Integer)
        ' Only warehouses whose sector is a sales type are counted.
        lstDeposito_Sucursal_Venta_Ids = ClsEnumerados.Instancia.lst_DepositoSucursal.Where(Function(x) x.Sector.vEsTipoVenta).ToList.Select(Function(x) x.id).ToList

        '4-ENVIAR ambas listas de Productos y Depositos a las función que calcula el STOCK
        '¿Cómo obtener el la existencia (Stock) de cada uno de los productos? 
        '1- En un solo Deposito.
        '2- El TOTAL EN TODOS LOS DEPOSITOS DE LA SUCURSAL.
        '==========================================================
        'pe.cantidad >0, significa que el producto tenga stock/movimiento
        If lstProductoIds.Any Then
            If ClsProducto.UsaProductoStock = True Then
                Dim lstProductoStocks = producto_stk.FillListInventario(ClsVariablesSesion.Instancia.getConn, lstProductoIds, lstDeposito_Sucursal_Venta_Ids, "", 0, Nothing)
                If lstProductoStocks.Count > 0 Then
                    For Each ps In lstProductoStocks
                        ' These entries are appended to the existing member list, so it grows each
                        ' time this runs.
                        lstProductoExistencia.Add(New npProductoExistencia(ps, ps.cantidad))
                    Next
                End If
            End If

            If cfg_Configuracion.Param_USA_PRODUCTO_CANTIDAD = "1" Then
                'Este solo puede ser calculado TOTAL en toda la SUCURSAL y ES LA ÚNICA FORMA de Obtener.
                Dim lstProductoCantidades As List(Of producto_cantidad) = producto_cantidad.FillListByProductoDepositoSucursalIds(lstProductoIds, lstDeposito_Sucursal_Venta_Ids, New List(Of Integer), ClsVariablesSesion.Instancia.getConn)
                'Convertir los ProductoCantidad a ProductoExistencia y modificar el filtro del ProductoExistencia
                For Each pc In lstProductoCantidades
                    'Le pasamos el deposito pedido en el FIltro de la consulta de producto_cantidad.
                    lstProductoExistencia.Add(New npProductoExistencia(pc))
                Next
            End If
        End If

        ' Products keep their original order; only those with stock are kept.
        Dim tmpLstProducto = New List(Of producto)
        For Each pEx In lstProducto
            Dim auxPe As List(Of npProductoExistencia)
            auxPe = lstProductoExistencia.FindAll(Function(y) y.producto_id = pEx.id)

            ' Entries from every source are summed per product, so a product with no entries sums
            ' to zero and is dropped, and negative quantities offset positive ones.
            If auxPe.Sum(Function(y) y.cantidad) > 0 Then
                'ES el producto CON STOCK
                tmpLstProducto.Add(pEx)
            End If
        Next

        'Pasar la lista ya filtrada
        lstProducto = tmpLstProducto

    End Sub

    Private Class Orden

        Public Property id As String
        Public Property valor As String

        Public Sub New(ByVal _id, ByVal _valor)
            Me.id = _id
            Me.valor = _valor
        End Sub

    End Class

    Private Class OcultarColumna

        Public Property id As Boolean
        Public Property valor As String

        Public Sub New(ByVal _id, ByVal _valor)
            Me.id = _id
            Me.valor = _valor
        End Sub

    End Class

    Private Sub ctbPropriedades_ItemDataBinding(sender As Object, e As EventArgs) Handles ctbPropriedades.ItemDataBinding
        ' This runs on every binding, so clearing first keeps sortings from piling up; keys apply
        ' in the order added, so the user's column only ranks rows that tie on property and value
        ' order.
        Me.ctbPropriedades.Sortings.Clear()

        Me.ctbPropriedades.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=propiedad_orden", Telerik.Reporting.SortDirection.Asc)})

        Me.ctbPropriedades.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=propiedad_valor_orden", Telerik.Reporting.SortDirection.Asc)})

        ' Only the value "2" sorts the chosen column descending; any other value sorts it
        ' ascending.
        If Me.Report.ReportParameters("Criterio").Value = "2" Then
            ' SortColumn is placed after "=" to form the sort expression, so it must name a field
            ' of the crosstab's data.
            Me.ctbPropriedades.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=" & Me.Report.ReportParameters("SortColumn").Value, Telerik.Reporting.SortDirection.Desc)})
        Else
            Me.ctbPropriedades.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=" & Me.Report.ReportParameters("SortColumn").Value, Telerik.Reporting.SortDirection.Asc)})
        End If

        Me.ctbPropriedades.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=descripcion", Telerik.Reporting.SortDirection.Asc)})
    End Sub

End Class
