' Fills a Telerik report with a dispatch voucher for one invoice record. The constructor sets the
' logo from the session branch, and CargarDatos must then be called with the invoice before the
' report is rendered. CargarDatos copies branch and header fields, reads display parameters, and
' binds one table row per invoice line with quantity above zero. The two private helpers format
' each row's quantity and discount from configuration flags. Option Compare Text makes the string
' comparisons here, such as the "1" and "SI" checks, case-insensitive.
Option Compare Text

Imports Newtonsoft.Json


Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Imports modFunciones.FuncUtiles
Imports modEntities.factura
Imports modEntities.facturaLinea
Imports modEntities.ClsVariablesSesion
Imports modEntities.parametro
Imports modEntities.ClsEnumerados


Imports modEntities.cfg_Configuracion
Imports System.Drawing.Printing

Partial Public Class rptComprobanteExpediciones


    ''' <summary>
    ''' The logo comes from the header image bytes of the session's current branch, so that branch
    ''' must be set before the report is created.
    ''' </summary>
    Public Sub New()
        ' This call is required by the telerik Reporting Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.picLogoEmpresa.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

    End Sub


    Sub CargarDatos(Factura As modEntities.factura)


        If cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE Then : picLogoEmpresa.Style.BorderStyle.Default = BorderType.None : End If


        ' The random suffix keeps names apart when the same invoice is printed more than once;
        ' commas, including any a culture prints in the Rnd value, become dots.
        Me.Name = $"{Factura.nro_factura} {Factura.Entidad.ApeyNom} {Rnd()}".Replace(",", ".")


        Me.txtNombSucursal.Value = Factura.Sucursal.nombre
        Me.txtCuiODni.Value = Factura.Sucursal.Empresa.cuit
        Me.txtDomicilio.Value = Factura.Sucursal.direccion
        Me.txtLocalidad.Value = Factura.Sucursal.Localidad.nombre
        Me.txtProvincia.Value = Factura.Sucursal.Localidad.Provincia.nombre
        Me.txtTelefonos.Value = Factura.Sucursal.telefono
        Me.txtMails.Value = Factura.Sucursal.Entidad.v_FirstMail

        With Factura

            Me.txtFechaImpresion.Value = "Impreso: " & ClsVariablesSesion.Instancia.FechaHora
            Me.txtFechaImpresion.Visible = Not cfg_Configuracion.Param_OCULTAR_FECHA_IMPRESION_FACTURA

            Me.txtNroPresupuesto.Value = .nro_factura
            Me.txtFechaCreacion.Value = .fecha.ToString("g")
            Me.txtDepDestino.Value = .vSectorDestino

            Dim ParamSiNoBonComp As String = parametro.GetValor("BONIFICACION EN FACTURA PRUEBA", "1", "1=Se muestra la bonificación en el comprobante de Factura Prueba. 0=No sale la columna bonificación, y el precio unitario es igual al subtotal dividido la cantidad.", ClsEnumerados.Acceso.Administrador, "VENTA")
            ' Only the value "1" shows the discount column; any other value hides it.
            Dim mostrarBonComp As Boolean = ("1" = ParamSiNoBonComp)


            Dim parProps As String = parametro.GetValor("PROPIEDAD BULTO", "m2 por CAJA,UNIDAD POR CAJA", "Indicar, separadas por coma, los nombres de las propiedades que permiten indicar la cantidad unitaria por cada bulto. Ej: m2 por CAJA,Metros por Rollo, etc.")
            Dim mostrarCantBultoComp As Boolean = False
            ' Names match case-insensitively and are trimmed, so a space after a comma is ignored.
            If Not String.IsNullOrWhiteSpace(parProps) AndAlso ClsEnumerados.Instancia.lst_Propiedad.Exists(Function(x) parProps.ToLower.Split(","c).Any(Function(n) n.Trim = x.nombre.ToLower())) Then : mostrarCantBultoComp = True : End If
            ' When the package column is hidden, the description header takes its width so the row
            ' still fills the page.
            If Not mostrarCantBultoComp Then
                txtTitDescripcion.Width += txtTitBultos.Width
            End If

            ' Lines are cast to Object, so their members are resolved at run time; each row also
            ' carries both display flags so the table can read them per row.
            Dim src = From linea In Factura.getSourceLineas.Cast(Of Object)
                      Select New With {
                          .id = linea.factura_linea_id,
                          .cantidad = cantConSinDecimales(linea.cant),
                          .descripcion = linea.descripcion,
                          .Precio = linea.precio,
                          .Subtotal = linea.v_Subtotal,
                          .Cant_Bulto = linea.vCantBultos,
                          .codigo = linea.cod_bar,
                          .PromoOBonif = getImporteOrPorcentaje(linea),
                          .v_unidad = linea.vUnidad,
                          .mostrarCantBultoComp = mostrarCantBultoComp,
                          .mostrarBonComp = mostrarBonComp}

            ' cantidad is already a formatted string, so a quantity of 0.5 with decimals off
            ' becomes "0" and the line is dropped.
            Me.ctbLineasPresup.DataSource = src.Where(Function(a) a.cantidad > 0).ToList

            Dim ListaPrecio = .vListaPrecio


            Me.txtObservaciones.Value = .observacion.Replace("{", "").Replace("}", "")
            Me.txtPieFactura.Value = .vPieAdic

            Me.txtPieDePagina.Value = parametro.GetValor("LEYENDA PIE DE PAGINA COMPROBANTES", "", "Leyenda de pie de pagina para los diferenes comprobantes (prefactura/presupuesto/factura)")

        End With

    End Sub

    ''' <summary>
    ''' With percentages on, price 50, quantity 4 and discount 20 give 20*100/200 = "10%"; a zero
    ''' gross total falls back to the promotion percentage.
    ''' </summary>
    Private Function getImporteOrPorcentaje(ln) As String
        Dim res As String
        If cfg_Configuracion.Param_MOSTRAR_BONIFICACION_EN_PORCENTAJE Then
            Dim totSinBoni = ln.precio * ln.cant
            If totSinBoni <> 0 Then
                res = Math.Round((ln.bonificacion * 100) / totSinBoni, 2) & "%"
            Else
                res = ln.vAdicPorcPromocion & "%"
            End If
        Else
            res = "$ " & Math.Round(ln.bonificacion, 2)
        End If
        Return res
    End Function

    Private Function cantConSinDecimales(cantidad) As String
        Dim res As String = ""
        ' Any setting other than SI truncates toward zero, so 2.9 prints as "2" and -1.7 as "-1".
        If cfg_Configuracion.Param_PRODUCTO_CANTIDAD_CON_DECIMALES <> "SI" Then
            res = Convert.ToInt32(Math.Truncate(CDec(cantidad)))
        Else
            res = cantidad
        End If
        Return res
    End Function

End Class
