Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones

Partial Public Class rptRemitoRecepcion
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

    End Sub

    Public Sub CargarDatos(ByVal Remito As remito, variableSesion As ClsVariablesSesion)

        ' Replaces the shared session and reloads the logo from it.
        ClsVariablesSesion.Instancia = variableSesion
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        'Labels para impresion de remito
        If cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE Then
            picLogoEmpresa.Style.BorderStyle.Default = BorderType.None
        End If

        txtFechaImpresion.Value = "Impreso: " & ClsVariablesSesion.Instancia.FechaHora

        txtNroActa.Value = Remito.nro_acta
        txtFechaRemito.Value = Remito.v_fecha

        If Remito.vTieneOrdenCompra Then
            txtNroOC.Value = Remito.vNroOrdenCompra
        Else
            txtOrdenCompraNro.Visible = False
            txtNroOC.Visible = False
        End If

        txtTitularProv.Value = Remito.EntidadOrigen.ApeyNom
        txtCuiODni.Value = Remito.EntidadOrigen.cuitOdni
        txtDomicilio.Value = Remito.EntidadOrigen.domicilio
        txtLegajo.Value = Remito.EntidadOrigen.Cliente.legajo
        txtUsuarioCarga.Value = CType(Remito.Usuario, entidad).ApeyNom

        ' Feeds mostrarImporte, and the price column's filter hides that column unless this is
        ' True.
        Dim hayImportes As Boolean = Remito.lst_RemitoLinea.Exists(Function(x) x.lst_ordencompra_linea_comprobante_linea.Any)

        'Si no se muestra los importes, se amplia a lo ancho la columna de titulo
        If Not hayImportes Then
            ' Keeps the table width unchanged when the price column is hidden.
            txtTitProd.Width += txtPrecio.Width
        End If

        ' Lines merge when both key and description match, with the key falling back from the
        ' stock item's product to producto_id to gasto_tipo_id. Price adds each line's quantity
        ' times its first order-link final price, 0 for a line with no link.
        Dim fuente = (From rl In Remito.lst_RemitoLinea
                      Group By prodId = If(rl.producto_stk_id > 0, rl.Producto_Stk.producto_id, If(rl.producto_id > 0, rl.producto_id, rl.gasto_tipo_id)), descripcion = rl.descripcion Into grp = Group
                      Select cantidad = grp.Sum(Function(x) x.cantidad),
                      codBarra = grp.First.cod_bar,
                      descripcion = grp.First.descripcion,
                      precio = grp.Sum(Function(x) x.lst_ordencompra_linea_comprobante_linea.Select(Function(oclcl) oclcl.Ordencompra_linea.v_PrecioFinal).FirstOrDefault * x.cantidad),
                      mostrarImporte = hayImportes,
                      prodId).ToList

        crtLineas.DataSource = fuente

        txtTotalProductos.Value = "Total de productos:  " & fuente.Sum(Function(x) x.cantidad)

        txtTotal.Value = "Total:  $" & Math.Round(fuente.Sum(Function(x) x.precio), 2).ToString("N2")

    End Sub

End Class
