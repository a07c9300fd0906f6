' Fills a reception delivery-note report from a remito and the session that CargarDatos receives.
' The constructor sets the logo. CargarDatos then replaces the shared session, fills the header
' from the remito and its origin entity, merges the lines into one row per product and
' description, binds those rows to the table and writes the totals.
Imports modEntities
Imports modFunciones

Partial Public Class rptRemitoRecepcion
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
        ' Reads the logo from whatever session instance is current at construction, so CargarDatos
        ' loads it again after switching sessions.
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

    End Sub

    Public Sub CargarDatos(Remito As remito _
         , variableSesion As ClsVariablesSesion)
        ' Overwrites the shared session instance, which affects any other code that reads it
        ' afterwards.
        ClsVariablesSesion.Instancia = variableSesion
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        If cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE Then
            Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        End If

        Me.txtFechaImpresion.Value = "Impreso: " + CStr(ClsVariablesSesion.Instancia.FechaHora)


        Me.txtNroActa.Value = Remito.nro_acta
        Me.txtFechaRemito.Value = Remito.v_fecha
        If Remito.vTieneOrdenCompra Then
            txtNroOC.Value = Remito.vNroOrdenCompra
        Else
            ' Without an order, both the label and the value are hidden.
            txtOrdenCompraNro.Visible = False
            txtNroOC.Visible = False
        End If

        Me.txtTitularProv.Value = Remito.EntidadOrigen.ApeyNom
        Me.txtCuiODni.Value = Remito.EntidadOrigen.cuitOdni
        Me.txtDomicilio.Value = Remito.EntidadOrigen.domicilio
        Me.txtLegajo.Value = Remito.EntidadOrigen.Cliente.legajo

        Me.txtUsuarioCarga.Value = CType(Remito.Usuario, entidad).ApeyNom

        ' True when at least one line has an order link; an empty line list gives False.
        Dim tieneImporte = Remito.lst_RemitoLinea.Exists(Function(x) x.lst_ordencompra_linea_comprobante_linea.Any)
        If Not tieneImporte Then
            ' Without prices, the product title column takes over the price column's width.
            Me.txtTitProd.Width = Me.txtTitProd.Width + Me.txtPrecio.Width
        End If

        ' The key uses the stock product's id when producto_stk_id > 0, otherwise producto_id when
        ' > 0, otherwise gasto_tipo_id, paired with the description. A stock line for product 9
        ' and a direct line for product 9 with the same description therefore merge into one row.
        Dim consolidado = Remito.lst_RemitoLinea _
                                    .GroupBy(Function(rl) New With {Key .prodId = If(rl.producto_stk_id > 0, rl.Producto_Stk.producto_id, If(rl.producto_id > 0, rl.producto_id, rl.gasto_tipo_id)), Key .descripcion = rl.descripcion},
                                             Function(prod, _group) New With {
                                                 prod.prodId,
                                                 .descripcion = prod.descripcion,
                                                 .Group = _group
                                            })

        ' Price adds each line's quantity times its first order link's final price, 0 when the line
        ' is unlinked: 2 × 10 + 3 × 12 = 56.
        Dim listado = consolidado.Select(Function(x) New With {
                                                        .cantidad = x.Group.Sum(Function(y) y.cantidad),
                                                        .codBarra = x.Group.First.cod_bar,
                                                        .descripcion = x.Group.First.descripcion,
                                                        .precio = x.Group.Sum(Function(y) y.lst_ordencompra_linea_comprobante_linea.Select(Function(oclcl) oclcl.Ordencompra_linea.v_PrecioFinal).FirstOrDefault * y.cantidad),
                                                        .mostrarImporte = tieneImporte,
                                                        .prodId = x.prodId
                                                    }).ToList


        Me.crtLineas.DataSource = listado

        ' Adds the merged rows' quantities.
        Me.txtTotalProductos.Value = "Total de productos:  " + CStr(listado.Sum(Function(x) x.cantidad))
        ' Adds the rows' prices, rounded to 2 decimals.
        Me.txtTotal.Value = "Total:  $" + Math.Round(listado.Sum(Function(x) x.precio), 2).ToString("N2")


    End Sub
End Class
