' Fills a Telerik report for a stock replenishment delivery note from a remito entity. CargarDatos
' writes the header fields, then calls CargarRelaciones to batch-load products, stock items and
' calculations onto each line. That must happen before the line projection and totals, because
' both read those relations. The description column width is captured after loading and reapplied
' whenever the report binds.
Imports Telerik.Reporting.Drawing
Imports modEntities

Public Class rptRemitoReposicionComanda

#Region "Declaraciones"

    Dim anchoColDescripcion1 As Unit

#End Region

#Region "Constructor"
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

#Region "Funciones"

    Public Sub CargarDatos(Remito As modEntities.remito)
        txtNroRemito.Value = Remito.num_remito
        txtFechaRemito.Value = Remito.v_fecha
        txtUsuario.Value = Remito.v_Usuario
        ' Origin and destination come from the first line only, so the remito needs at least one
        ' line; First throws on an empty list.
        txtDepositoOrigen.Value = Remito.lst_RemitoLinea.First.Deposito_Origen.nombre
        txtDepositoDestino.Value = Remito.lst_RemitoLinea.First.Deposito_Destino.nombre

        txtImpresion.Value = "Impresión: " & modEntities.ClsMain.FechaHora
        txtSucursal.Visible = True
        txtSucursal.Value = "Sucursal: " & Remito.Sucursal_origen.nombre

        ' Blank or whitespace-only observations leave the field empty instead of printing a bare
        ' "Obs.: " label.
        If String.IsNullOrWhiteSpace(Remito.observaciones) Then
            txtObservaciones.Value = ""
        Else
            txtObservaciones.Value = "Obs.: " & Remito.observaciones
        End If

        CargarRelaciones(Remito.lst_RemitoLinea)

        anchoColDescripcion1 = txtDescripcionProd1.Width

        ' Lines tied to a stock item (producto_stk_id > 0) take their product id, barcode and sale
        ' price from that stock item. Other lines use their own product, while cost always comes
        ' from the line.
        Dim lstRcReposicionDatasource = From rl As remito_linea In Remito.lst_RemitoLinea
                                  Select stk_id = rl.producto_stk_id,
                                  producto_id = If(rl.producto_stk_id > 0, rl.Producto_Stk.producto_id, rl.producto_id),
                                  cantidad = rl.cantidad,
                                  descripcion = rl.descripcion,
                                  cod_bar = If(rl.producto_stk_id > 0, rl.Producto_Stk.Producto.cod_bar, rl.Producto.cod_bar),
                                  precio = If(rl.producto_stk_id > 0, rl.Producto_Stk.vPrecioVta, rl.vPrecioVta),
                                  costo = rl.v_costo

        ctbProductos.DataSource = lstRcReposicionDatasource.ToList

        tbxTotalProductos.Value = "Total de productos  " & Remito.lst_RemitoLinea.Sum(Function(l) l.cantidad)

        Dim monto As Decimal
        ' With an origin entity the total is valued at cost, otherwise at sale price; e.g. 2 × 10
        ' + 1 × 5.5 gives 25.5.
        If Remito.entidad_origen_id > 0 Then
            monto = Remito.lst_RemitoLinea.Sum(Function(l) l.cantidad * If(l.producto_stk_id > 0, l.Producto_Stk.costo, l.v_costo))
        Else
            monto = Remito.lst_RemitoLinea.Sum(Function(l) l.cantidad * If(l.producto_stk_id > 0, l.Producto_Stk.vPrecioVta, l.vPrecioVta))
        End If
        ' AwayFromZero turns 12.345 into 12.35, where default banker's rounding would give 12.34.
        monto = Math.Round(monto, 2, MidpointRounding.AwayFromZero)

        Dim culture = New System.Globalization.CultureInfo("es-AR")
        txtTotal.Value = "Total " & monto.ToString("C2", culture)

    End Sub

    Private Sub CargarRelaciones(lstRl As List(Of remito_linea))
        ' Each relation is fetched once for its distinct ids and then matched in memory, not
        ' queried per line.
        Dim lstProdStkId = (From rl In lstRl
                           Select rl.producto_stk_id).Distinct.ToList

        Dim lstProdStk = modEntities.producto_stk.FillListByIds(lstProdStkId, ClsVariablesSesion.Instancia.getConn)


        Dim lstProdId = (From rl In lstRl
                     Select rl.producto_id).Distinct.ToList
        Dim lstProd = modEntities.producto.FillListByIds(lstProdId, ClsVariablesSesion.Instancia.getConn)


        ' Calculation rows are keyed by the line's product id, or by the stock item's product id
        ' when the line has none.
        Dim lstProdCompId = (From rl In lstRl
                         Select If(rl.producto_id > 0, rl.producto_id, rl.Producto_Stk.producto_id)).Distinct.ToList
        Dim lstProdCalc As List(Of producto_calculo) = modEntities.producto_calculo.FillListByProductoIds(lstProdCompId, ClsVariablesSesion.Instancia.getConn)


        For Each rl In lstRl
            rl.Producto = lstProd.Find(Function(x) x.id = If(rl.producto_id > 0, rl.producto_id, rl.Producto_Stk.producto_id))

            rl.Producto_Stk = lstProdStk.Find(Function(x) x.id = rl.producto_stk_id)
            rl.Producto_Stk.Producto.lstProductoCalculo = lstProdCalc.FindAll(Function(x) x.producto_id = If(rl.producto_id > 0, rl.producto_id, rl.Producto_Stk.producto_id))
            rl.Producto_Stk.lstProductoCalculo = lstProdCalc.FindAll(Function(x) x.producto_id = If(rl.producto_id > 0, rl.producto_id, rl.Producto_Stk.producto_id))
        Next
    End Sub

#End Region

#Region "Eventos"


    ''' <summary>
    ''' Resets the description width to the value captured in CargarDatos before each item binds.
    ''' </summary>
    Private Sub rptRemitoReposicion_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        txtDescripcionProd1.Width = anchoColDescripcion1
    End Sub

#End Region

End Class
