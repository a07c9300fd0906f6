' Fills a Telerik stock-transfer slip (remito) report from a remito entity and lets the viewer
' choose which price columns to show. CargarDatos sets the header, picks the title and entity text
' from the remito's origin or destination entity, and loads each line's product records. It then
' binds the lines to one of two tables, grouped or not, and writes the totals. It also fills the
' parMostrarPrecio options according to the user's wholesale permission. At data binding,
' rptRemitoReposicion_ItemDataBinding reads that parameter, toggles the price columns and widens
' the description using widths saved by CargarDatos, so CargarDatos must run first.
Option Compare Text

Partial Public Class rptRemitoReposicion

    ''' <summary>
    ''' Design widths of the description columns, captured in CargarDatos. Each binding restores
    ''' them before widening, so repeated bindings do not keep adding width.
    ''' </summary>
    Dim anchoColDescripcion1 As Telerik.Reporting.Drawing.Unit
    Dim anchoColDescripcion2 As Telerik.Reporting.Drawing.Unit
    ''' <summary>
    ''' Selects which table gets the data: ctbProductos when True, ctbProductoStk otherwise.
    ''' </summary>
    Dim agrupado As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    <Obsolete("Utilizar CargarDatos donde se inda si sale agrupado o no. Con esta llamada sale agrupado.")>
    Public Sub CargarDatos(ByVal Remito As modEntities.remito, variableSesion As modEntities.ClsVariablesSesion)
        ' Forwards to the two-argument overload with grouping switched on.
        CargarDatos(Remito, True)
    End Sub
    Public Sub CargarDatos(ByVal Remito As modEntities.remito,
                           mostrarAgrupado As Boolean)
        agrupado = mostrarAgrupado
        txtNroRemito.Value = Remito.num_remito
        txtFechaRemito.Value = Remito.v_fecha
        txtUsuario.Value = Remito.v_Usuario
        ' Deposit names come from the first line only, so First throws if the remito has no lines.
        txtDepositoOrigen.Value = Remito.lst_RemitoLinea.First.Deposito_Origen.nombre
        txtDepositoDestino.Value = Remito.lst_RemitoLinea.First.Deposito_Destino.nombre
        txtImpresion.Value = "Impresión: " & modEntities.ClsMain.FechaHora
        ' A destination entity takes precedence and makes an egress slip. Otherwise an origin
        ' entity makes an ingress slip priced at cost. With neither, the slip shows the origin
        ' branch.
        If Remito.entidad_destino_id > 0 Then
            txtEntidad.Visible = True
            txtTitulo.Value = "Remito Egreso"
            ' A supplier record on the entity shows its business name; otherwise the person's name
            ' is printed.
            If Remito.EntidadDestino.lst_Proveedor.Count > 0 Then
                txtEntidad.Value = "Proveedor: " & Remito.EntidadDestino.lst_Proveedor.First.razon_social
            Else
                txtEntidad.Value = "Apellido y Nombre: " & Remito.EntidadDestino.ApeyNom
            End If
            lblDepositoDestino.Visible = False
            txtDepositoDestino.Visible = False
        ElseIf Remito.entidad_origen_id > 0 Then
            txtEntidad.Visible = True
            txtTitulo.Value = "Remito Ingreso"
            If Remito.EntidadOrigen.lst_Proveedor.Count > 0 Then
                txtEntidad.Value = "Proveedor: " & Remito.EntidadOrigen.lst_Proveedor.First.razon_social
            Else
                txtEntidad.Value = "Apellido y Nombre: " & Remito.EntidadOrigen.ApeyNom
            End If
            lblDepositoOrigen.Visible = False
            txtDepositoOrigen.Visible = False
            txtProdTitPrecio.Value = "Costo Unit"
            ' Rebinds the price cell to the costo field of each row, with the header relabelled to
            ' match.
            txtProdPrecio.Value = "=costo"
        Else
            txtSucursal.Visible = True
            txtSucursal.Value = "Sucursal: " & Remito.Sucursal_origen.nombre
        End If

        '---------------------------
        ' Cargar relaciones (porque al venir de una regeneracion pueden no estar cargadas)
        CargarRelaciones(Remito.lst_RemitoLinea)


        ' Places the ungrouped table where the grouped one sits, so whichever stays visible
        ' occupies the same spot.
        ctbProductoStk.Location = ctbProductos.Location

        ' The permission is settled before the rows are built, because it decides both the
        ' parameter options and whether wholesale prices are fetched.
        Dim verPreciosMayoristas = PuedeVerPreciosMayoristas()
        CargarParameters(verPreciosMayoristas)
        If Not verPreciosMayoristas Then
            txtPrecioMayorista1.Visible = False
            txtPrecioMayorista2.Visible = False
            txtTituloPrMayorista1.Visible = False
            txtTituloPrMayorista2.Visible = False
        End If

        anchoColDescripcion1 = txtDescripcionProd1.Width
        anchoColDescripcion2 = txtDescripcionProd2.Width
        ' Each row takes product, barcode and sale price from the stock record when
        ' producto_stk_id > 0, else from the line's own product. PrecioMayorista is 0 when the
        ' user may not see wholesale prices.
        Dim srcDat As Object = (From rl In Remito.lst_RemitoLinea
                                Select ps_id = rl.producto_stk_id,
                                producto_id = If(rl.producto_stk_id > 0, rl.Producto_Stk.producto_id, rl.producto_id),
                                rl.cantidad, rl.descripcion,
                                cod_bar = If(rl.producto_stk_id > 0, rl.Producto_Stk.Producto.cod_bar, rl.Producto.cod_bar),
                                Precio = If(rl.producto_stk_id > 0, CDbl(rl.Producto_Stk.vPrecioVta), rl.vPrecioVta),
                                costo = rl.v_costo,
                                PrecioMayorista = If(verPreciosMayoristas, If(rl.producto_stk_id > 0, rl.Producto_Stk.VPrecioMayoristaPc, rl.Producto.vPrecioMayoristaPc(0)), 0D)).ToList
        If agrupado Then
            ctbProductos.DataSource = srcDat
            ctbProductoStk.Visible = False
        Else
            ctbProductoStk.DataSource = srcDat
            ctbProductos.Visible = False
        End If

        tbxTotalProductos.Value = "Total de productos  " & Remito.lst_RemitoLinea.Sum(Function(l) l.cantidad)
        ' Total at sale price, rounded to two decimals away from zero. For example, 2 units at
        ' 1.2345 give 2.469, printed as 2.47.
        txtTotal.Value = "Total $" & Math.Round(Remito.lst_RemitoLinea.Sum(Function(l) l.cantidad * If(l.producto_stk_id > 0, l.Producto_Stk.vPrecioVta, l.vPrecioVta)), 2, MidpointRounding.AwayFromZero)
        ' For ingress slips the total is replaced by quantity times cost, matching the Costo Unit
        ' column.
        If Remito.entidad_origen_id > 0 Then
            txtTotal.Value = "Total $" & Math.Round(Remito.lst_RemitoLinea.Sum(Function(l) l.cantidad * l.v_costo), 2, MidpointRounding.AwayFromZero)
        End If
    End Sub

    ''' <summary>
    ''' Loads the related records in three batched queries keyed by distinct ids, then attaches them
    ''' line by line. The rows built in CargarDatos can then read Producto and Producto_Stk.
    ''' </summary>
    Private Sub CargarRelaciones(lstRl As List(Of modEntities.remito_linea))
        Dim lstIds = lstRl.Select(Function(rl) rl.producto_stk_id).Distinct.ToList
        Dim lstPs = modEntities.producto_stk.FillListByIds(lstIds, modEntities.ClsVariablesSesion.Instancia.getConn)
        Dim lstIdsP = lstRl.Select(Function(rl) rl.producto_id).Distinct.ToList
        Dim lstP = modEntities.producto.FillListByIds(lstIdsP, modEntities.ClsVariablesSesion.Instancia.getConn)

        ' The product id falls back to the stock record's product when the line's producto_id is
        ' 0. That reads the Producto_Stk already on the line, before the loop replaces it.
        Dim lstIdsPc = lstRl.Select(Function(rl) If(rl.producto_id > 0, rl.producto_id, rl.Producto_Stk.producto_id)).Distinct.ToList
        Dim lstPc = modEntities.producto_calculo.FillListByProductoIds(lstIdsPc, modEntities.ClsVariablesSesion.Instancia.getConn)

        For Each rl In lstRl
            rl.Producto = lstP.Find(Function(x) x.id = (If(rl.producto_id > 0, rl.producto_id, rl.Producto_Stk.producto_id)))
            rl.Producto_Stk = lstPs.Find(Function(x) x.id = rl.producto_stk_id)
            ' The same calculation list, including any wholesale entries, is attached to both the
            ' stock record's product and the stock record.
            rl.Producto_Stk.Producto.lstProductoCalculo = lstPc.FindAll(Function(x) x.producto_id = (If(rl.producto_id > 0, rl.producto_id, rl.Producto_Stk.producto_id)))
            rl.Producto_Stk.lstProductoCalculo = lstPc.FindAll(Function(x) x.producto_id = (If(rl.producto_id > 0, rl.producto_id, rl.Producto_Stk.producto_id)))
        Next
    End Sub


    ''' <summary>
    ''' Returns True only when a MAYORISTA calculation type exists and the user's acceso is at or
    ''' below the configured level. The level defaults to 3 when the parameter value is not numeric.
    ''' </summary>
    Private Function PuedeVerPreciosMayoristas() As Boolean
        If modEntities.ClsEnumerados.Instancia.lstTipoProductoCalculo.Exists(Function(x) x.tipo = "MAYORISTA") Then 'si hay precios mayoristas
            'evaluo si posee el rol para ver esos precios
            Dim nivelParaVerP As Integer = 3 ' - 3 es operarios
            Dim valorNivel As String = modEntities.parametro.GetValor("NIVEL_ACCESO_PARA_VER_PRECIO_MAYORISTA", "3",
                                                                "Número correspondiente al nivel de acceso de usuario a partir del cual se puede ver el precio mayorista",
                                                                modEntities.ClsVariablesSesion.Instancia.Sucursal.id)
            If IsNumeric(valorNivel) Then
                nivelParaVerP = CInt(valorNivel)
            End If
            ' For example, with the parameter at "2", a user with acceso 1 passes and one with
            ' acceso 3 does not.
            If modEntities.ClsVariablesSesion.Instancia.Usuario.acceso <= nivelParaVerP Then
                PuedeVerPreciosMayoristas = True
            Else
                PuedeVerPreciosMayoristas = False
            End If
        Else
            PuedeVerPreciosMayoristas = False
        End If
    End Function


    ''' <summary>
    ''' Unitario is always offered and Mayorista only when allowed. The default is Unitario, and the
    ''' parameter stays hidden when only that option exists.
    ''' </summary>
    Private Sub CargarParameters(mostrarPrecioMayorista As Boolean)
        Dim lstOpcPrecio As New List(Of modFunciones.FuncUtiles.datoCadena)
        Dim op1 As New modFunciones.FuncUtiles.datoCadena("unitario", "Unitario")
        lstOpcPrecio.Add(op1)
        If mostrarPrecioMayorista Then
            Dim op2 As New modFunciones.FuncUtiles.datoCadena("mayorista", "Mayorista")
            lstOpcPrecio.Add(op2)
        End If
        With Me.ReportParameters("parMostrarPrecio").AvailableValues  'Telerik.Reporting.ReportParameterAvailableValues
            .ValueMember = "id"
            .DisplayMember = "valor"
            .DataSource = lstOpcPrecio
        End With

        Me.ReportParameters("parMostrarPrecio").Value = op1.id
        Me.ReportParameters("parMostrarPrecio").Visible = mostrarPrecioMayorista

    End Sub

    Private Sub rptRemitoReposicion_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        Dim processingReport = CType(sender, Telerik.Reporting.Processing.Report)
        ' The value is cast to IList, so the parameter carries several selections; both prices can
        ' be shown at once, or neither.
        Dim lstValoresMostrar As IList = CType(processingReport.Parameters("parMostrarPrecio").Value, IList)
        Dim mostrarPrecioMayorista = lstValoresMostrar.Contains("mayorista")
        Dim mostrarPrecioUnitario = lstValoresMostrar.Contains("unitario")
        Me.txtPrecioMayorista1.Visible = mostrarPrecioMayorista
        Me.txtPrecioMayorista2.Visible = mostrarPrecioMayorista
        Me.txtTituloPrMayorista1.Visible = mostrarPrecioMayorista
        Me.txtTituloPrMayorista2.Visible = mostrarPrecioMayorista


        txtProdTitPrecio.Visible = mostrarPrecioUnitario
        txtProdPrecio.Visible = mostrarPrecioUnitario
        txtPSTitPrecio.Visible = mostrarPrecioUnitario
        txtPSPrecio.Visible = mostrarPrecioUnitario

        ' Restores the saved widths before any widening below.
        txtDescripcionProd1.Width = anchoColDescripcion1
        txtDescripcionProd2.Width = anchoColDescripcion2
        'Si no hay un determinado precio que no muestro, le sumo el ancho de la columna al ancho de la descripcion
        If Not mostrarPrecioMayorista Then
            txtDescripcionProd1.Width += txtPrecioMayorista1.Width
            txtDescripcionProd2.Width += txtPrecioMayorista2.Width
        End If
        If Not mostrarPrecioUnitario Then
            txtDescripcionProd1.Width += txtProdPrecio.Width
            txtDescripcionProd2.Width += txtPSPrecio.Width
        End If
    End Sub

End Class
