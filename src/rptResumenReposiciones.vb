' Builds a stock replenishment summary report from a set of remitos by turning each remito line
' into movement rows seen from a reference deposit. The public CargarDatos overloads fill lstR,
' either from the caller or from a per-deposit query, and then call the private loader. The loader
' fills the header, sets the movement-type and sector filters with every option selected, loads
' lines and products in batches, and binds the combined egress and ingress rows to ctbReposicion.
Option Compare Text

Partial Public Class rptResumenReposiciones
    Dim agrupado As Boolean = True
    ''' <summary>
    ''' Remitos shared by the overloads; it must be assigned before the private CargarDatos runs,
    ''' because that method reads it to fetch lines.
    ''' </summary>
    Dim lstR As List(Of modEntities.remito)

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' No deposit or dates are passed, so DepositoId becomes 0 and every origin and destination
    ''' deposit of the lines counts as a reference.
    ''' </summary>
    Public Sub CargarDatos(lstRemito As List(Of modEntities.remito))
        lstR = lstRemito
        CargarDatos()
    End Sub

    ''' <summary>
    ''' Passing the deposit id restricts the rows to movements into or out of that one deposit.
    ''' </summary>
    Public Sub CargarDatos(Deposito As modEntities.deposito, Desde As Date, Hasta As Date)
        lstR = modEntities.remito.FillListByRemitosPorDeposito(Deposito, Desde, Hasta, True, True)
        CargarDatos(Deposito.id, Desde, Hasta)
    End Sub

    ''' <summary>
    ''' Nothing for these optional values means 0 for the Integer and Date.MinValue for the dates,
    ''' which is how the loader recognises that no deposit or range was given.
    ''' </summary>
    Private Sub CargarDatos(Optional DepositoId As Integer = Nothing, Optional Desde As Date = Nothing, Optional Hasta As Date = Nothing)
        Dim ahora = modEntities.ClsVariablesSesion.Instancia.FechaHora
        Dim usuario = modEntities.ClsVariablesSesion.Instancia.Usuario

        ' Only the deposit overload supplies both dates, so the print timestamp is set only on
        ' that path.
        If Desde <> Nothing AndAlso Hasta <> Nothing Then
            txtImpresion.Value = "Impresión: " & ahora.ToShortDateString & " " & ahora.ToShortTimeString
        End If
        txtEntidad.Value = "Usuario: " & usuario.ApeyNom
        txtFechas.Value = "Desde: " & Desde.ToShortDateString & " Hasta: " & Hasta.ToShortDateString & vbCrLf

        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        Dim availableValues = Me.ReportParameters("parTipoMovimiento").AvailableValues
        availableValues.DisplayMember = "valor"
        availableValues.ValueMember = "id"

        Dim lstDatos As New List(Of modFunciones.FuncUtiles.datoCadena)
        lstDatos.Add(New modFunciones.FuncUtiles.datoCadena("INGRESO", "Ingreso"))
        lstDatos.Add(New modFunciones.FuncUtiles.datoCadena("EGRESO", "Egreso"))

        availableValues.DataSource = lstDatos

        ' Setting the value to every id preselects both INGRESO and EGRESO.
        Me.ReportParameters("parTipoMovimiento").Value = lstDatos.Select(Function(x) x.id).ToList

        Dim availableValuesSector = Me.ReportParameters("parSector").AvailableValues
        availableValuesSector.DisplayMember = "nombre"
        availableValuesSector.ValueMember = "id"

        Dim lstSector = modEntities.ClsEnumerados.Instancia.lst_Sector.FindAll(Function(x) x.sucursal_id = modEntities.ClsVariablesSesion.Instancia.Sucursal.id AndAlso x.EstadoFila <> "D").ToList
        availableValuesSector.DataSource = lstSector

        Me.Report.ReportParameters("parSector").Value = lstSector.Select(Function(s) s.id).ToList
        Dim lstRemitoIds = lstR.Select(Function(x) x.id).Distinct.ToList
        Dim lstRl = modEntities.remito_linea.FillListByRemitoIds(lstRemitoIds, modEntities.ClsVariablesSesion.Instancia.getConn)
        ' A line's product is its own producto_id when positive, otherwise the product of its
        ' Producto_Stk; for example, producto_id 0 with a Producto_Stk.producto_id of 57 resolves
        ' to 57.
        Dim lstP = modEntities.producto.FillListByIds(lstRl.Select(Function(x) If(x.producto_id > 0, x.producto_id, x.Producto_Stk.producto_id)).Distinct.ToList, modEntities.ClsVariablesSesion.Instancia.getConn, Nothing)

        Dim lstDepositos As New List(Of Integer)
        ' With no deposit given, a line between two listed deposits yields two rows: an EGRESO for
        ' its origin and an INGRESO for its destination.
        If DepositoId > 0 Then
            lstDepositos.Add(DepositoId)
        Else
            lstDepositos = lstRl.Select(Function(x) x.deposito_origen_id).ToList
            lstDepositos.AddRange(lstRl.Select(Function(x) x.deposito_destino_id).ToList)
            lstDepositos = lstDepositos.Distinct.ToList
        End If

        ' Inner joins drop any line whose remito is not in lstR, whose product was not loaded, or
        ' whose origin is not a reference deposit; each kept row is an EGRESO seen from the
        ' origin, with the destination as the other side.
        Dim dstEgr = From rl In lstRl
                     Join r In lstR On rl.remito_id Equals r.id
                     Join p In lstP On If(rl.producto_id > 0, rl.producto_id, rl.Producto_Stk.producto_id) Equals p.id
                     Join d In lstDepositos On rl.deposito_origen_id Equals d
                     Select depositoRef_id = d, TipoMovimiento = "EGRESO", remito_linea_id = rl.id, remito_id = rl.remito_id,
                            producto_id = If(rl.producto_id > 0, rl.producto_id, rl.Producto_Stk.producto_id),
                            otro_sector_id = rl.Deposito_Destino.sector_id,
                            otro_deposito_id = rl.deposito_destino_id,
                            vOtroDeposito = rl.Deposito_Destino.nombre,
                            vDepositoRef = rl.Deposito_Origen.nombre,
                            num_remito = r.num_remito,
                            cod_bar = p.cod_bar,
                            vProducto = p.descripcion,
                            Precio = rl.Producto_Stk.vPrecioVta, cantidad = rl.cantidad

        Dim source = dstEgr.ToList

        ' Mirror of the egress query: the destination is the reference deposit and the origin is
        ' the other side.
        Dim dstIng = From rl In lstRl
                     Join r In lstR On rl.remito_id Equals r.id
                     Join p In lstP On If(rl.producto_id > 0, rl.producto_id, rl.Producto_Stk.producto_id) Equals p.id
                     Join d In lstDepositos On rl.deposito_destino_id Equals d
                     Select depositoRef_id = d, TipoMovimiento = "INGRESO", remito_linea_id = rl.id, remito_id = rl.remito_id,
                            producto_id = If(rl.producto_id > 0, rl.producto_id, rl.Producto_Stk.producto_id),
                            otro_sector_id = rl.Deposito_Origen.sector_id,
                            otro_deposito_id = rl.deposito_origen_id,
                            vOtroDeposito = rl.Deposito_Origen.nombre,
                            vDepositoRef = rl.Deposito_Destino.nombre,
                            num_remito = r.num_remito,
                            cod_bar = p.cod_bar,
                            vProducto = p.descripcion,
                            Precio = rl.Producto_Stk.vPrecioVta, cantidad = rl.cantidad

        ' The bound list holds all egress rows first, followed by all ingress rows.
        source.AddRange(dstIng.ToList)

        ctbReposicion.DataSource = source
    End Sub

    ''' <summary>
    ''' Loads stock items, products and producto_calculo rows in three batch queries, then links
    ''' them to each line by matching ids in memory.
    ''' </summary>
    Private Sub CargarRelaciones(lstRl As List(Of modEntities.remito_linea))
        Dim lstPStkRef = New List(Of Integer)
        lstPStkRef = lstRl.Select(Function(rl) rl.producto_stk_id).Distinct.ToList
        Dim lstPStk = modEntities.producto_stk.FillListByIds(lstPStkRef, modEntities.ClsVariablesSesion.Instancia.getConn)

        Dim ListaIdsProd = Nothing
        ListaIdsProd = lstRl.Select(Function(rl) rl.producto_id).Distinct.ToList

        Dim lstProductos = modEntities.producto.FillListByIds(ListaIdsProd, modEntities.ClsVariablesSesion.Instancia.getConn)

        Dim lstProductoIds As List(Of Integer)
        lstProductoIds = lstRl.Select(Function(rl) rl.producto_id).Distinct.ToList

        Dim lstProductoCalculo = modEntities.producto_calculo.FillListByProductoIds(lstProductoIds, modEntities.ClsVariablesSesion.Instancia.getConn)
        For Each linea In lstRl
            linea.Producto = lstProductos.Find(Function(x) x.id = linea.producto_id)
            linea.Producto_Stk = lstPStk.Find(Function(x) x.id = linea.producto_stk_id)
            ' The same producto_calculo subset, filtered by the line's producto_id, is attached
            ' both to the stock item's product and to the stock item itself.
            linea.Producto_Stk.Producto.lstProductoCalculo = lstProductoCalculo.FindAll(Function(x) x.producto_id = linea.producto_id)
            linea.Producto_Stk.lstProductoCalculo = lstProductoCalculo.FindAll(Function(x) x.producto_id = linea.producto_id)
        Next
    End Sub

End Class
