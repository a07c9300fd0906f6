' Builds a Telerik proforma-invoice report from a factura, leaving out warranty service lines. The
' constructors load the branch header logo from the shared session. CargarDatos must then be
' called to fill the header, client, line table, totals and footers. Lines come from
' getSourceLineas, which merges matching invoice lines, and CargarDatos keeps only those with a
' positive quantity. Option Compare Text makes the =, <> and > string comparisons here
' case-insensitive, but not String.Contains.
Option Compare Text

Imports modEntities
Imports modFunciones
Imports Telerik.Reporting

Partial Public Class rptFacturaPruebaSinGarantia
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Relies on ClsVariablesSesion.Instancia and its Sucursal already being set; the stored image
    ''' bytes become the logo.
    ''' </summary>
    Public Sub New()
        ' Required for telerik Reporting designer support
        InitializeComponent()
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub

    ''' <summary>
    ''' Overwrites the shared session instance before reading the logo, so every later reader of
    ''' ClsVariablesSesion.Instancia sees the passed object.
    ''' </summary>
    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        ' Required for telerik Reporting designer support
        InitializeComponent()
        ClsVariablesSesion.Instancia = ClsVarSesion
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub

    ''' <summary>
    ''' The title is chosen in order: the point of sale's "proforma_nombre" extra value, then
    ''' tituloComprobante, then "Proforma".
    ''' </summary>
    Public Sub CargarDatos(Factura As factura, Optional tituloComprobante As String = "")
        If cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE Then
            picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        End If

        ' Rnd() makes report names differ between prints of the same invoice. Commas, including a
        ' decimal comma from the random number in some cultures, become dots.
        Me.Name = String.Format("{0} {1} {2}", Factura.nro_factura, Factura.Entidad.ApeyNom, Rnd()).Replace(",", ".")

        Dim tituloProforma As String = ""
        If Factura IsNot Nothing Then
            tituloProforma = Factura.Pto_vta.getAdicional("proforma_nombre")
        End If
        If String.IsNullOrWhiteSpace(tituloProforma) AndAlso Not String.IsNullOrWhiteSpace(tituloComprobante) Then
            tituloProforma = tituloComprobante
        End If
        If String.IsNullOrWhiteSpace(tituloProforma) Then
            tituloProforma = "Proforma"
        End If
        txtTituloProforma.Value = tituloProforma


        ' With the province flag off, direccion "X" and localidad "Y" give "X" + newline + "Y" +
        ' newline. With it on, they give "X,  Y", a newline, "province,  country" and a newline.
        ' Phone, mobile and first email follow, each only when not empty.
        Dim datosEmpresa = ""
        If Factura.Sucursal.direccion <> "" Then
            datosEmpresa &= Factura.Sucursal.direccion
        End If
        If Factura.Sucursal.Localidad.nombre <> "" Then
            If cfg_Configuracion.Param_MOSTRAR_PROVINCIA_PAIS_EN_REPORTES Then
                datosEmpresa &= String.Format("{0} {1}{2}{3},  {4}{5}", IIf(Factura.Sucursal.direccion <> "", ", ", ""), Factura.Sucursal.Localidad.nombre, vbNewLine, Factura.Sucursal.Localidad.Provincia.nombre, Factura.Sucursal.Localidad.Provincia.Pais.nombre, vbNewLine)
            Else
                datosEmpresa &= String.Format("{0}{1}{2}", vbNewLine, Factura.Sucursal.Localidad.nombre, vbNewLine)
            End If
        ElseIf Factura.Sucursal.direccion <> "" Then
            datosEmpresa &= vbNewLine
        End If
        If Factura.Sucursal.telefono <> "" Then
            datosEmpresa &= Factura.Sucursal.telefono & vbNewLine
        End If
        If Factura.Sucursal.celular <> "" Then
            datosEmpresa &= Factura.Sucursal.celular & vbNewLine
        End If
        If Factura.Sucursal.Entidad.v_FirstMail <> "" Then
            datosEmpresa &= Factura.Sucursal.Entidad.v_FirstMail
        End If

        txtDatosEmpresa.Value = datosEmpresa

        Dim d = Factura

        txtFechaImpresion.Value = "Impreso: " & ClsVariablesSesion.Instancia.FechaHora
        txtFechaImpresion.Visible = Not cfg_Configuracion.Param_OCULTAR_FECHA_IMPRESION_FACTURA
        txtNroPresupuesto.Value = d.nro_factura

        txtFechaCreacion.Value = Format(d.fecha, "dd/MM/yyyy")

        txtCliente.Value = d.Cliente.ApeyNom
        ' Only the label depends on CUIT validation; the value shown is always cuitOdni.
        If FuncUtiles.CuitValido(d.Cliente.cuil) Then
            txtTitDni.Value = "CUIT/CUIL:"
        Else
            txtTitDni.Value = "DNI:"
        End If
        txtCuiODni.Value = d.Cliente.cuitOdni
        txtDomicilio.Value = d.Cliente.domicilio.Trim

        ' Phones and the first email are appended to the address field, separated by " | ",
        ' instead of having their own fields.
        If d.Cliente.lst_Telefono.Any Then
            txtDomicilio.Value &= " | Tel: " & d.Cliente.v_telefonos
        End If
        If d.Cliente.lstMail.Any Then
            txtDomicilio.Value &= " | Email: " & d.Cliente.v_FirstMail
        End If


        ' getSourceLineas returns Object, so the cast and member access here are late-bound.
        ' cantidad becomes a string formatted by cantConSinDecimales.
        Dim ListaPresupuestos = From linea In CType(getSourceLineas(Factura), IList)
            Select New With {linea.factura_linea_id,
                             .cantidad = cantConSinDecimales(linea.cant), linea.descripcion,
                             linea.precio, linea.vCantBultos, linea.cod_bar, linea.vUnidad}


        ' The string cantidad is converted to a number for the > 0 test. With decimals off, a
        ' grouped quantity of 0.5 becomes "0" and the line is dropped, as are lines whose summed
        ' quantity is zero or negative.
        ctbLineasPresup.DataSource = ListaPresupuestos.Where(Function(a) a.cantidad > 0).ToList

        ' C2 uses the current culture's currency symbol and separators.
        txtTotal.Value = String.Format("{0:C2}", d.vTotalFacturaAFecha)

        Dim lstPrecios = d.vListaPrecio
        tbxListaPrecios.Value = lstPrecios.nombre & " - " & lstPrecios.descripcion

        txtFormasPago.Value = d.vDetalleFormaPago

        ' Curly braces are stripped from the observation text.
        txtObservaciones.Value = d.observacion.Replace("{", "").Replace("}", "")

        ' With no benefits text, footers move up. The page legend takes the invoice footer's old
        ' Top before that Top is overwritten with the benefits Top, so this order matters. The
        ' footer section then shrinks by the benefits height.
        txtBeneficios.Visible = txtBeneficios.Value.Length <> 0
        If Not txtBeneficios.Visible Then
            txtPieDePagina.Top = txtPieFactura.Top
            txtPieFactura.Top = txtBeneficios.Top

            ReportFooterSection1.Height -= txtBeneficios.Height

        End If

        txtPieFactura.Value = d.vPieAdic
        txtPieDePagina.Value = parametro.GetValor("LEYENDA PIE DE PAGINA COMPROBANTES", "", "Leyenda de pie de pagina para los diferenes comprobantes (prefactura/presupuesto/factura)")

        d = Nothing

    End Sub



    ''' <summary>
    ''' The lines are ordered by vOrdenAdic first, so Group.First is the earliest line in each
    ''' group. The result is returned as Object, a list of anonymous objects.
    ''' </summary>
    Private Function getSourceLineas(fact As factura)

        Dim lst = fact.lst_FacturaLinea

        Dim lstOrdenada = lst.OrderBy(Function(x) x.vOrdenAdic).ToList

        ' Excludes rows with EstadoFila "D" (case-insensitive) and services whose tipo contains
        ' "GARANTIA" (case-sensitive). Rows matching on every key merge: the product key is the
        ' stock product's id when positive, otherwise the line's producto_id, plus deposit, price,
        ' bonus, IVA and the other listed fields. Quantity, bonificacion, interes and v_Subtotal
        ' are summed, and the other values come from the first row. vCantBultos divides the
        ' quantity by the product's bulk value, rounded to 4 places away from zero; 10 units at 3
        ' per bulk give 3.3333. A bulk value of 0 leaves the plain quantity.
        Dim rtaFinal = From x In lstOrdenada.Where(Function(l) l.EstadoFila <> "D" AndAlso Not l.Servicio.tipo.Contains("GARANTIA"))
                       Group By producto_id = If(x.Producto_stk.producto_id > 0, x.Producto_stk.producto_id, x.producto_id), prod_deposito_id = x.vDepositoProducto.id, x.orden_id, x.servicio_id, x.vDescripcionCompleta, x.vCodigoCompleto, x.precio, x.promocion_linea_id, x.bonificacion, x.vAdicPromocionLineaId, x.interes, x.vImporteIva, x.iva, x.suntuario, x.gasto_tipo_id, x.v_deposito_id, x.entidad_id, x.deposito_id, x.trabajo_precio_id, x.contrato_id, x.vRemitoLineaIdAdic _
                       Into Group
                       Select New With {Group.First.factura_id,
                             .cantidad = Group.Sum(Function(x) x.cantidad),
                             Group.First.descripcion,
                             Group.First.v_DepositoProd,
                             .cant = Group.Sum(Function(x) x.cantidad).ToString("G29"), 'Para que no mande decimales a 0
                             Group.First.vDescripcionCompleta,
                             Group.First.precio,
                             .bonificacion = Group.Sum(Function(x) x.bonificacion),
                             .bonificacionTotal = Group.Sum(Function(x) x.bonificacion),
                             .interes = Group.Sum(Function(x) x.interes),
                             .v_Subtotal = Group.Sum(Function(x) x.v_Subtotal),
                             Group.First.suntuario,
                             Group.First.iva,
                             Group.First.vImporteIva,
                             Group.First.producto_id,
                             Group.First.producto_stk_id,
                             Group.First.Producto_stk,
                             Group.First.Producto,
                             Group.First.orden_id,
                             Group.First.servicio_id,
                             Group.First.vAdicPorcPromocion,
                             Group.First.promocion_linea_id,
                             Group.First.vCodigoCompleto,
                             Group.First.cod_bar,
                             Group.First.v_LibroDiario,
                             Group.First.Orden,
                             Group.First.Servicio,
                             Group.First.vServicio,
                             Group.First.trabajo_precio_id,
                             .factura_linea = Group.First,
                             .lstLineas = Group.ToList,
                             Group.First.Factura,
                             Group.First.Promocion_linea,
                             Group.First.Promocion_linea.vDescripcionTipo,
                             Group.First.gasto_tipo_id,
                             Group.First.vGastoTipo,
                             Group.First.v_deposito_id,
                             Group.First.vDepositoProducto,
                             Group.First.v_v_DepositoNombre,
                             .factura_linea_id = Group.First.id,
                             Group.First.vCentroCosto,
                             Group.First.Deposito,
                             Group.First.Deposito.nombre,
                             Group.First.v_PrecioBonificado,
                             Group.First.vUnidad,
                             .vCantBultos = If(Group.First.Producto.vPropiedadProductoBultoValor <> 0, Math.Round(Group.Sum(Function(x) x.cantidad) / Group.First.Producto.vPropiedadProductoBultoValor, 4, MidpointRounding.AwayFromZero), Group.Sum(Function(x) x.cantidad)),
                             Group.First.contrato_id,
                             Group.First.vRemitoLineaIdAdic, Group.First.vRemitoDirectoLineaAdic}

        Return rtaFinal.ToList

    End Function

    ''' <summary>
    ''' The percentage is bonificacion*100/(precio*cant). Price 50, quantity 2 and bonus 10 give
    ''' "10%". When precio*cant is 0, it falls back to the promotion percentage. Otherwise it
    ''' returns "$ " plus the amount rounded to 2 decimals. Arithmetic on ln is late-bound.
    ''' </summary>
    Private Function getImporteOrPorcentaje(ln) As String
        Dim rta As String

        If cfg_Configuracion.Param_MOSTRAR_BONIFICACION_EN_PORCENTAJE Then
            Dim div = ln.precio * ln.cant
            If div <> 0 Then
                rta = Math.Round(ln.bonificacion * 100 / div, 2) & "%"
            Else
                rta = ln.vAdicPorcPromocion & "%"
            End If
        Else
            rta = "$ " & Math.Round(ln.bonificacion, 2)
        End If
        Return rta
    End Function

    ''' <summary>
    ''' Any setting other than "SI" (any case) truncates toward zero: 3.7 gives "3" and -2.5 gives
    ''' "-2". CDec parses strings with the current culture, and Convert.ToInt32 throws
    ''' OverflowException outside the Int32 range. With "SI", the value is returned as its string
    ''' form.
    ''' </summary>
    Private Function cantConSinDecimales(cantidad) As String
        Dim res As String = ""
        If cfg_Configuracion.Param_PRODUCTO_CANTIDAD_CON_DECIMALES <> "SI" Then
            res = Convert.ToInt32(Math.Truncate(CDec(cantidad)))
        Else
            res = cantidad
        End If
        Return res

    End Function
End Class
