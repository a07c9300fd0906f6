' Fills a Telerik report that prints either an order or a proforma invoice, taking the logo from
' the current session's branch in the constructor and everything else in CargarDatos. CargarDatos
' builds one branch address block and one customer line, binds the detail rows to the ctrPedido
' control, and fills the totals, driver and footer fields. An order takes precedence: the invoice
' is used only when the order is Nothing or has id 0, and when neither qualifies only the title
' and logo border are set. Each detail row's discount text comes from getImporteOrPorcentaje. With
' Option Compare Text, the string comparisons here ignore case.
Option Compare Text

Imports modEntities
Imports modFunciones
Imports Telerik.Reporting.Drawing

Partial Public Class subReportePedidoPribeVex
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

        ' The header image is loaded once here from the session branch's stored bytes, so it does
        ' not depend on which document CargarDatos later receives.
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub
    Public Sub CargarDatos(Pedido As pedido, Factura As factura, Optional tituloComprobante As String = "", Optional Reimprimiendo As Boolean = False)

        ' The border is only ever removed, never added, so with the setting off the logo keeps the
        ' border from the designer.
        If cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE Then
            Me.picLogoEmpresa.Style.BorderStyle.Default = BorderType.None
        End If

        ' The result is tituloComprobante when it is not blank, otherwise "X".
        Dim tmpTitCompro = ""
        If String.IsNullOrWhiteSpace(tmpTitCompro) AndAlso Not String.IsNullOrWhiteSpace(tituloComprobante) Then
            tmpTitCompro = tituloComprobante
        End If
        If String.IsNullOrWhiteSpace(tmpTitCompro) Then
            tmpTitCompro = "X"
        End If
        Me.txtX.Value = tmpTitCompro
        'obtener datos empresa

        Dim DatosEmpresa As String = ""

        ' The setting is upper-cased before comparing, so "si" or "Si" also enables decimals.
        ' "{0:G}" keeps a fractional quantity such as 12.5 as "12.5", while "{0:N0}" shows no
        ' decimals and adds group separators.
        Dim strFormCantidad As String = cfg_Configuracion.Param_PRODUCTO_CANTIDAD_CON_DECIMALES
        Dim TextoCantidad = ""
        If strFormCantidad.ToUpper() = "SI" Then
            TextoCantidad = "{0:G}"
        Else
            TextoCantidad = "{0:N0}"
        End If

        ' An order with id 0 counts as absent, which lets the call fall through to the invoice
        ' branch.
        If (Pedido IsNot Nothing) AndAlso (Pedido.id <> 0) Then
            Me.txtOE.Visible = False


            'datos de empresa
            If Pedido.Sucursal.direccion <> "" Then
                DatosEmpresa &= Pedido.Sucursal.direccion
            End If

            If Pedido.Sucursal.Localidad.nombre <> "" Then
                If cfg_Configuracion.Param_MOSTRAR_PROVINCIA_PAIS_EN_REPORTES Then
                    ' With an address, this appends ", " plus a space before the locality, then a
                    ' line break, then "province,  country" and a final line break, so the phone
                    ' starts on a new line.
                    DatosEmpresa &= String.Format("{0} {1}{2}{3},  {4}{5}", IIf(Pedido.Sucursal.direccion <> "", ", ", ""), Pedido.Sucursal.Localidad.nombre, vbNewLine, Pedido.Sucursal.Localidad.Provincia.nombre, Pedido.Sucursal.Localidad.Provincia.Pais.nombre, vbNewLine)
                Else
                    DatosEmpresa &= String.Format("{0}{1}{2}", vbNewLine, Pedido.Sucursal.Localidad.nombre, vbNewLine)
                End If
            Else
                If Pedido.Sucursal.direccion <> "" Then
                    ' With no locality, a non-empty address still gets its own line break so the
                    ' phone and mobile lines below do not run into it.
                    DatosEmpresa &= String.Format("{0}", vbNewLine)
                End If
            End If

            If Pedido.Sucursal.telefono <> "" Then
                DatosEmpresa &= Pedido.Sucursal.telefono & vbNewLine
            End If
            If Pedido.Sucursal.celular <> "" Then
                DatosEmpresa &= Pedido.Sucursal.celular & vbNewLine
            End If
            If Pedido.Sucursal.Entidad.v_FirstMail <> "" Then
                DatosEmpresa &= Pedido.Sucursal.Entidad.v_FirstMail
            End If

            Me.txtDatosEmpresa.Value = DatosEmpresa
            ' The copy legend needs both a reprint call and the configuration flag.
            Me.txtEsCopia.Visible = (Reimprimiendo AndAlso cfg_Configuracion.Param_MOSTRAR_LEYENDA_COPIA_EN_REIMPRESION_FACTURAS)

            With Pedido
                Me.txtFechaImpresion.Value = "Impreso: " & modEntities.ClsVariablesSesion.Instancia.FechaHora
                Me.txtNroPedido.Value = .nro
                Me.txtFechaCreacion.Value = .fechahora

                Me.txtVendedorApeyNomb.Value = .Usuario.usuario

                ' A driver id of 0 means the customer's zone has no driver assigned, so the driver
                ' caption is hidden instead of looked up. Otherwise the name comes from the first
                ' user in the shared user list whose entidad_id matches.
                Dim chofer_id As Integer = .ClienteSucursal.Zona.usuario_chofer_id
                If IsNumeric(chofer_id) AndAlso chofer_id <> 0 Then
                    'Si no tiene chofer seteado, no esta configurado
                    Me.txtChoferApeyNom.Value = modEntities.ClsEnumerados.Instancia.lst_Usuario.Find(Function(x) x.entidad_id = chofer_id).usuario
                Else
                    Me.txtChofer.Visible = False
                End If

                Me.txtCliente.Value = .ClienteSucursal.Cliente.ApeyNom

                ' The caption depends on whether FuncUtiles.CuitValido accepts the customer's
                ' cuil, but the value shown is always cuitOdni.
                If FuncUtiles.CuitValido(.ClienteSucursal.Cliente.cuil) Then
                    Me.txtTitDni.Value = "CUIT/CUIL:"
                Else
                    Me.txtTitDni.Value = "DNI:"
                End If
                Me.txtCuiODni.Value = .ClienteSucursal.Cliente.cuitOdni
                ' Phone and email are appended to the address line only when the customer has
                ' entries in those lists.
                Me.txtDomicilio.Value = .ClienteSucursal.Cliente.domicilio.Trim
                If .ClienteSucursal.Cliente.lst_Telefono.Any Then
                    Me.txtDomicilio.Value &= " | Tel: " & .ClienteSucursal.Cliente.v_telefonos
                End If
                If .ClienteSucursal.Cliente.lstMail.Any Then
                    Me.txtDomicilio.Value &= " | Email: " & .ClienteSucursal.Cliente.v_FirstMail
                End If

                ' Each order line is projected into an anonymous row whose quantity is already
                ' formatted text. The Where clause then compares that text with 0, so only rows
                ' with a positive quantity reach the report.
                Dim lineasPedido = (From Fila In Pedido.lst_Pedido_linea.Select(Function(linea) New With {linea.pedido_id, linea.id, .cantidad = String.Format(TextoCantidad, linea.cantidad), linea.descripcion,
                      linea.precio, linea.v_SubTotal, linea.Producto.cod_bar, .bonificacion = getImporteOrPorcentaje(linea)}) _
                    Where Fila.cantidad > 0).ToList()

                Me.ctrPedido.DataSource = lineasPedido
                ' The pieces total is summed over every order line, not only the displayed rows,
                ' and uses the same quantity format as the rows. The inner Format builds a pattern
                ' such as "Bultos: {0:N0}".
                Me.txtCantidad.Value = String.Format(String.Format("Bultos: {0}", TextoCantidad), Pedido.lst_Pedido_linea.Sum(Function(x) x.cantidad))
                ' The article count is the number of displayed rows after the zero-quantity
                ' filter.
                Me.txtArticulos.Value = String.Format("Articulos: {0:N0}", lineasPedido.Count)
                Me.txtTotal.Value = String.Format("{0:C2}", .lst_Pedido_linea.Sum(Function(x) x.v_SubTotal))
                Me.txtPiePagina.Value = cfg_Configuracion.Param_LEYENDA_PIE_PEDIDO
                Me.txtObservaciones.Value = .observaciones
            End With

            ' Orders have no payment data, so the payment title is hidden here. The invoice branch
            ' fills txtFormasPago instead.
            Me.txtFormaPagoTit.Visible = False
        ElseIf (Factura IsNot Nothing) AndAlso (Factura.id <> 0) Then
            '   datos de empresa
            If Factura.Sucursal.direccion <> "" Then
                DatosEmpresa &= Factura.Sucursal.direccion
            End If

            If Factura.Sucursal.Localidad.nombre <> "" Then
                If cfg_Configuracion.Param_MOSTRAR_PROVINCIA_PAIS_EN_REPORTES Then
                    ' This is the same address layout as the order branch, except that there is a
                    ' single space after the comma before the country.
                    DatosEmpresa &= String.Format("{0} {1}{2}{3}, {4}{5}", IIf(Factura.Sucursal.direccion <> "", ", ", ""), Factura.Sucursal.Localidad.nombre, vbNewLine, Factura.Sucursal.Localidad.Provincia.nombre, Factura.Sucursal.Localidad.Provincia.Pais.nombre, vbNewLine)
                Else
                    DatosEmpresa &= String.Format("{0}{1}{2}", vbNewLine, Factura.Sucursal.Localidad.nombre, vbNewLine)
                End If
            Else
                If Factura.Sucursal.direccion <> "" Then
                    DatosEmpresa &= String.Format("{0}", vbNewLine)
                End If
            End If


            If Factura.Sucursal.telefono <> "" Then
                DatosEmpresa &= Factura.Sucursal.telefono & vbNewLine
            End If
            If Factura.Sucursal.celular <> "" Then
                DatosEmpresa &= Factura.Sucursal.celular & vbNewLine
            End If
            If Factura.Sucursal.Entidad.v_FirstMail <> "" Then
                DatosEmpresa &= Factura.Sucursal.Entidad.v_FirstMail
            End If

            Me.txtDatosEmpresa.Value = DatosEmpresa

            Me.txtEsCopia.Visible = (Reimprimiendo AndAlso cfg_Configuracion.Param_MOSTRAR_LEYENDA_COPIA_EN_REIMPRESION_FACTURAS)

            With Factura
                Me.txtFechaImpresion.Value = "Impreso: " & modEntities.ClsVariablesSesion.Instancia.FechaHora

                ' Credit notes get the "NC" prefix. Any other tipo_factura prints as a plain
                ' proforma.
                Me.txtComprobante.Value = If(.tipo_factura = "NOTA DE CREDITO", "NC Proforma Nro.", "Proforma Nro.")

                Me.txtNroPedido.Value = .vNroComprobanteContable
                Me.txtFechaCreacion.Value = .Proceso.fechahora

                Me.txtVendedorApeyNomb.Value = .Usuario.usuario
                ' For local delivery no driver lookup happens. The driver caption is hidden and
                ' the name field shows "Venta Directa".
                If Not .entrega_local Then
                    Dim chofer_id As Integer = .ClienteSucursal.Zona.usuario_chofer_id
                    If IsNumeric(chofer_id) AndAlso chofer_id <> 0 Then
                        'Si no tiene chofer seteado, no esta configurado
                        Me.txtChoferApeyNom.Value = modEntities.ClsEnumerados.Instancia.lst_Usuario.Find(Function(x) x.entidad_id = chofer_id).usuario
                    Else
                        Me.txtChofer.Visible = False
                    End If
                Else
                    Me.txtChofer.Visible = False
                    Me.txtChoferApeyNom.Value = "Venta Directa"
                End If

                Me.txtCliente.Value = .Entidad.ApeyNom

                If FuncUtiles.CuitValido(.Entidad.cuil) Then
                    Me.txtTitDni.Value = "CUIT/CUIL:"
                Else
                    Me.txtTitDni.Value = "DNI:"
                End If

                Me.txtCuiODni.Value = .Entidad.cuitOdni
                Me.txtDomicilio.Value = .Entidad.domicilio.Trim

                If .Entidad.lst_Telefono.Any Then
                    Me.txtDomicilio.Value &= " | Tel: " & .Entidad.v_telefonos
                End If
                If .Entidad.lstMail.Any Then
                    Me.txtDomicilio.Value &= " | Email: " & .Entidad.v_FirstMail
                End If

                ' The invoice rows use the same shape and positive-quantity filter as the order
                ' rows, so ctrPedido binds to either list.
                Dim lineasFactura = (From Fila In .lst_FacturaLinea.Select(Function(linea) New With {linea.factura_id, linea.id, .cantidad = String.Format(TextoCantidad, linea.cantidad), linea.descripcion,
                      linea.precio, linea.v_Subtotal, linea.Producto.cod_bar, .bonificacion = getImporteOrPorcentaje(linea)}) _
                    Where Fila.cantidad > 0).ToList()

                Me.ctrPedido.DataSource = lineasFactura

                ' As with orders, the piece and amount totals add up every invoice line, while the
                ' article count reflects only the filtered rows.
                Me.txtCantidad.Value = String.Format(String.Format("Bultos: {0}", TextoCantidad), .lst_FacturaLinea.Sum(Function(x) x.cantidad))
                Me.txtArticulos.Value = String.Format("Articulos: {0:N0}", lineasFactura.Count)

                Me.txtFormasPago.Value = .vDetalleFormaPago
                Me.txtTotal.Value = String.Format("{0:C2}", .lst_FacturaLinea.Sum(Function(x) x.v_Subtotal))
                Me.txtPiePagina.Value = cfg_Configuracion.Param_LEYENDA_PIE_PEDIDO
                Dim prom As String = ""
                ' The json column is read as a flat string-to-string dictionary. Only the
                ' "leyendaDescuentoReparto" key is used, and the promotion field stays empty when
                ' the text is blank or the key is absent.
                If Not String.IsNullOrWhiteSpace(.json) Then
                    Dim datosJson As Dictionary(Of String, String) = Newtonsoft.Json.JsonConvert.DeserializeObject(Of Dictionary(Of String, String))(.json)
                    If datosJson.ContainsKey("leyendaDescuentoReparto") Then
                        prom = datosJson("leyendaDescuentoReparto")
                    End If
                End If
                Me.txtDetallePromocion.Value = prom

                Me.txtObservaciones.Value = .observacion
                ' The delivery-order marker is shown only when the invoice has at least one
                ' delivery order. The order branch always hides it.
                Me.txtOE.Visible = (.vLstOrdenEntrega IsNot Nothing AndAlso .vLstOrdenEntrega.Any)
            End With
        End If
    End Sub

    ''' <summary>
    ''' The line is late-bound (Object), so it works for both order and invoice lines as long as
    ''' they expose precio, cant, bonificacion and vAdicPorcPromocion. In percentage mode the
    ''' discount is divided by price times quantity. For example, precio 200 and cant 5 give a
    ''' subtotal of 1000, so a bonificacion of 50 returns "5%".
    ''' </summary>
    Private Function getImporteOrPorcentaje(ln As Object) As String
        If modEntities.cfg_Configuracion.Param_MOSTRAR_BONIFICACION_EN_PORCENTAJE Then
            Dim subtot = ln.precio * ln.cant
            ' A zero subtotal would make the division meaningless, so the line's own promotion
            ' percentage is shown instead.
            If subtot <> 0 Then
                Return Math.Round((ln.bonificacion * 100) / subtot, 2) & "%"
            Else
                Return ln.vAdicPorcPromocion & "%"
            End If
        Else
            ' In amount mode the discount is rounded to two decimals and prefixed with "$ ", so a
            ' discount of 50 shows as "$ 50".
            Return "$ " & Math.Round(ln.bonificacion, 2)
        End If
    End Function
End Class
