Option Compare Text

Imports modFunciones
Imports modEntities

''' <summary>
''' Fill one of the CargarDatos overloads after construction. Both write the same designer controls,
''' and a report instance should be loaded only once because the footer shift and the header
''' widening are cumulative.
''' </summary>
Public Class rptFacturaRemitoPrecios

    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' This constructor needs ClsVariablesSesion.Instancia and its Sucursal already set.
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Sub New(ClsVarSesion As ClsVariablesSesion)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Replaces the process-wide session instance. Every later report or caller reading
        ' Instancia sees this session.
        ClsVariablesSesion.Instancia = ClsVarSesion

        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub


    Sub CargarDatos(Factura As factura, Optional tituloComprobante As String = "", Optional ocultarPrecios As Boolean = False)

        If (cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE) Then
            'hay ocaciones que no quieren ver el logo con marco, y en la impresion se ve el contorno ignorando lo que se indica en el diseser.
            Me.picLogoEmpresa.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Dotted
        End If

        ' Rnd() gives each generated report a different name. The Replace turns the decimal comma
        ' that Rnd() prints under comma cultures into a dot.
        Me.Name = String.Format("{0} {1} {2}", Factura.nro_factura, Factura.Entidad.ApeyNom, Rnd()).Replace(",", ".")

        Dim TituloCustom = ""
        If Factura IsNot Nothing Then
            ' Title precedence is the point of sale's "proforma_nombre" value, then the caller's
            ' title, then "Proforma".
            TituloCustom = Factura.Pto_vta.getAdicional("proforma_nombre")
        End If

        If String.IsNullOrWhiteSpace(TituloCustom) AndAlso Not String.IsNullOrWhiteSpace(tituloComprobante) Then
            TituloCustom = tituloComprobante
        End If

        If String.IsNullOrWhiteSpace(TituloCustom) Then
            TituloCustom = "Proforma"
        End If

        Me.txtTituloProforma.Value = TituloCustom


        '*******************************
        'Cargo el header con datos de la empresa
        '*******************************
        Dim DatosEntidadEmpresa As String = ""

        If Factura.Sucursal.direccion <> "" Then
            DatosEntidadEmpresa &= Factura.Sucursal.direccion
        End If

        If Factura.Sucursal.Localidad.nombre <> "" Then

            If cfg_Configuracion.Param_MOSTRAR_PROVINCIA_PAIS_EN_REPORTES = True Then
                ' Gives "street, Town" then "Province,  Country" on the next line. With no street
                ' the line starts with a space before the town.
                DatosEntidadEmpresa &= $"{IIf(Factura.Sucursal.direccion <> "", ", ", "")} {Factura.Sucursal.Localidad.nombre}{vbCrLf}{Factura.Sucursal.Localidad.Provincia.nombre},  {Factura.Sucursal.Localidad.Provincia.Pais.nombre}{vbCrLf}"
            Else
                DatosEntidadEmpresa &= $"{vbCrLf}{Factura.Sucursal.Localidad.nombre}{vbCrLf}"
            End If

        ElseIf Factura.Sucursal.direccion <> "" Then
            ' Ends the street line so the phone still starts on its own line when the town is
            ' empty.
            DatosEntidadEmpresa &= vbCrLf
        End If

        If Factura.Sucursal.telefono <> "" Then
            DatosEntidadEmpresa &= Factura.Sucursal.telefono & vbCrLf
        End If

        If Factura.Sucursal.celular <> "" Then
            DatosEntidadEmpresa &= Factura.Sucursal.celular & vbCrLf
        End If

        If Factura.Sucursal.Entidad.v_FirstMail <> "" Then
            DatosEntidadEmpresa &= Factura.Sucursal.Entidad.v_FirstMail
        End If

        Me.txtDatosEmpresa.Value = DatosEntidadEmpresa

        '*******************************
        'Cargo pribevex parte de la factura
        '*******************************
        Dim fact As modEntities.factura = Factura

        Me.txtFechaImpresion.Value = "Impreso: " & ClsVariablesSesion.Instancia.FechaHora
        Me.txtFechaImpresion.Visible = Not cfg_Configuracion.Param_OCULTAR_FECHA_IMPRESION_FACTURA

        Me.txtNroPresupuesto.Value = fact.nro_factura
        Me.txtFechaCreacion.Value = Format(fact.fecha, "dd/MM/yyyy")


        '*******************************
        'Cargo datos del Cliente
        '*******************************
        Me.txtCliente.Value = fact.Cliente.ApeyNom

        ' Personas Juridicas son CUIT
        ' Personas Fisicas pueden tener CUIT o CUIL y son 11 numeros (xx-xxxxxxxx-x(
        ' Proveedor Extranjeros no tienen numero fiscal !!!
        '---------------------------------------------------------------------------
        If FuncUtiles.CuitValido(fact.Cliente.cuil) Then
            ' The label follows the CUIT check on cuil, while the value printed is cuitOdni.
            Me.txtTitDni.Value = "CUIT/CUIL:"
        Else
            Me.txtTitDni.Value = "DNI:"
        End If
        Me.txtCuiODni.Value = fact.Cliente.cuitOdni

        Me.txtDomicilio.Value = fact.Cliente.domicilio.Trim() 'You can Decorate the Domicile if you thing is necesary

        If fact.Cliente.lst_Telefono.Any() Then
            Me.txtDomicilio.Value &= $" | Tel: {fact.Cliente.v_telefonos}"
        End If

        If fact.Cliente.lstMail.Any() Then
            Me.txtDomicilio.Value &= $" | Email: {fact.Cliente.v_FirstMail}"
        End If

        Dim bln_MostrarBonificacionEnComprobante As Boolean = ("1" = parametro.GetValor("BONIFICACION EN FACTURA PRUEBA", "1", "1=Se muestra la bonificación en el comprobante de Factura Prueba. 0=No sale la columna bonificación, y el precio unitario es igual al subtotal dividido la cantidad.", ClsEnumerados.Acceso.Administrador, "VENTA"))


        '*******************************
        'Cargo las lineas de la factura   v_4
        'Detalle en base de la factura en la base, se manda acortado
        '*******************************

        If ocultarPrecios Then
            ' Hiding prices always hides the discount column too.
            bln_MostrarBonificacionEnComprobante = False
            ' Only the header cell is widened. It grows by the three hidden columns, 7 + 2.2 + 2.2
            ' + 2.5 = 13.9 cm, so the header still spans the full 18.5 cm table. The data cells
            ' are hidden through the mostrarPrecios binding.
            Me.txtTitDescripcion.Width = Me.txtTitDescripcion.Width + Me.txtTitBonificacionFac.Width
            Me.txtTitDescripcion.Width = Me.txtTitDescripcion.Width + Me.txtTitPrecioUnit.Width
            Me.txtTitDescripcion.Width = Me.txtTitDescripcion.Width + Me.txtTitSubtotal.Width
            Me.txtTitTotal.Visible = False
            Me.txtTotal.Visible = False

        End If

        ' The table groups rows by id. Source lines that share a factura_linea_id fall into one
        ' row.
        Dim SourceFLDetails = From linea In Factura.getSourceLineas
                              Let id = linea.factura_linea_id,
                               descripcion = linea.descripcion,
                               cantidad = cantConSinDecimales(linea.cant),
                               vPrecioVta = linea.precio,
                               v_subtotal = linea.v_Subtotal,
                               vCantBultos = linea.vCantBultos, codigo = linea.cod_bar, bonificacion = getImporteOrPorcentaje(linea), vUnidad = linea.vUnidad,
                               mostrarBonificacion = bln_MostrarBonificacionEnComprobante,
                               mostrarPrecios = Not ocultarPrecios

        ' cantidad is already a string here, so the comparison converts it back to a number. With
        ' whole quantities configured, 0.4 becomes "0" and the line disappears from the table.
        Dim srcFactLin = SourceFLDetails.Where(Function(a) a.cantidad > 0).ToList


        '*******************************
        'Cargo Totales y Formas de Pago
        '*******************************

        Me.ctbLineasPresup.DataSource = srcFactLin

        ' With the discount column on or off, the total box shows the sum of line subtotals,
        ' taken over every line including those dropped by the quantity filter.
        Me.txtTotal.Value = String.Format("{0:C2}", fact.lst_FacturaLinea.Sum(Function(x) x.v_Subtotal))

        Dim vListaPrecios As lista_precio = fact.vListaPrecio
        Me.tbxListaPrecios.Value = $"{vListaPrecios.nombre} - {vListaPrecios.descripcion}"

        Me.txtFormasPago.Value = fact.vDetalleFormaPago
        ' Curly braces are stripped because a report TextBox value treats text inside braces as an
        ' embedded expression.
        Me.txtObservaciones.Value = fact.observacion.Replace("{", "").Replace("}", "")


        '*******************************
        'valido si Beneficios tiene information
        '*******************************


        Me.txtBeneficios.Visible = txtBeneficios.Value.Length <> 0

        If Not Me.txtBeneficios.Visible Then ' arreglo para que no me deje el espacio de una linea
            ' Order matters. txtPieDePagina must take txtPieFactura's old top (4.8) before
            ' txtPieFactura moves up to 3.8. The section then shrinks by 0.748 cm to 6.152.
            Me.txtPieDePagina.Top = Me.txtPieFactura.Top
            Me.txtPieFactura.Top = Me.txtBeneficios.Top
            ReportFooterSection1.Height -= Me.txtBeneficios.Height

        End If

        Me.txtPieFactura.Value = fact.vPieAdic

        '*******************************
        ' Carga el pie de pagina con la observacion de la prefactura
        '*******************************
        Me.txtPieDePagina.Value = parametro.GetValor("LEYENDA PIE DE PAGINA COMPROBANTES", "", "Leyenda de pie de pagina para los diferenes comprobantes (prefactura/presupuesto/factura)")

        fact = Nothing

    End Sub


    Sub CargarDatos(Remito As remito, Optional tituloComprobante As String = "", Optional ocultarPrecios As Boolean = False)

        '------------------------------------------------------------------------------------------
        'Logo de la empresa
        '------------------------------------------------------------------------------------------
        If (cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE) Then
            'hay ocaciones que no quieren ver el logo con marco, y en la impresion se ve el contorno ignorando lo que se indica en el diseser.
            Me.picLogoEmpresa.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Dotted
        End If


        '------------------------------------------------------------------------------------------
        ' Agrego el nombre del Comprobante nombre+punto+razon social (Esto no se usa en el remito)
        '------------------------------------------------------------------------------------------
        Me.Name = String.Format("{0} {1} {2}", Remito.num_remito, Remito.v_EntidadDestino_ApeyNom, Rnd()).Replace(",", ".")

        Dim TituloCustom = ""

        ' TituloCustom is always empty here, so the title is the caller's text or "REMITO".
        If String.IsNullOrWhiteSpace(TituloCustom) AndAlso Not String.IsNullOrWhiteSpace(tituloComprobante) Then
            TituloCustom = tituloComprobante
        End If

        If String.IsNullOrWhiteSpace(TituloCustom) Then
            TituloCustom = "REMITO"
        End If

        Me.txtTituloProforma.Value = TituloCustom


        '************************************************************************
        '*  Cargo el header con datos de la empresa
        '************************************************************************
        Dim DatosEntidadEmpresa As String = ""

        If Remito.Sucursal_origen.direccion <> "" Then
            DatosEntidadEmpresa &= Remito.Sucursal_origen.direccion
        End If

        If Remito.Sucursal_origen.Localidad.nombre <> "" Then

            If cfg_Configuracion.Param_MOSTRAR_PROVINCIA_PAIS_EN_REPORTES = True Then
                DatosEntidadEmpresa &= $"{IIf(Remito.Sucursal_origen.direccion <> "", ", ", "")} {Remito.Sucursal_origen.Localidad.nombre}{vbCrLf}{Remito.Sucursal_origen.Localidad.Provincia.nombre},  {Remito.Sucursal_origen.Localidad.Provincia.Pais.nombre}{vbCrLf}"
            Else
                DatosEntidadEmpresa &= $"{vbCrLf}{Remito.Sucursal_origen.Localidad.nombre}{vbCrLf}"
            End If

        ElseIf Remito.Sucursal_origen.direccion <> "" Then
            DatosEntidadEmpresa &= vbCrLf
        End If

        If Remito.Sucursal_origen.telefono <> "" Then
            DatosEntidadEmpresa &= Remito.Sucursal_origen.telefono & vbCrLf
        End If

        If Remito.Sucursal_origen.celular <> "" Then
            DatosEntidadEmpresa &= Remito.Sucursal_origen.celular & vbCrLf
        End If

        If Remito.Sucursal_origen.Entidad.v_FirstMail <> "" Then
            DatosEntidadEmpresa &= Remito.Sucursal_origen.Entidad.v_FirstMail
        End If

        Me.txtDatosEmpresa.Value = DatosEntidadEmpresa

        '************************************************************************
        '*Cargo pribevex parte de la factura
        '************************************************************************
        Dim [rem] As modEntities.remito = Remito

        Me.txtFechaImpresion.Value = "Impreso: " & ClsVariablesSesion.Instancia.FechaHora

        Me.txtFechaImpresion.Visible = Not cfg_Configuracion.Param_OCULTAR_FECHA_IMPRESION_FACTURA

        Me.txtNroPresupuesto.Value = [rem].num_remito


        Me.txtFechaCreacion.Value = Format([rem].fechahora, "dd/MM/yyyy")

        '************************************************************************
        '*Cargo datos del Cliente
        '************************************************************************
        Me.txtCliente.Value = [rem].v_EntidadDestino_ApeyNom

        ' Personas Juridicas son CUIT
        ' Personas Fisicas pueden tener CUIT o CUIL y son 11 numeros (xx-xxxxxxxx-x(
        ' Proveedor Extranjeros no tienen numero fiscal !!!
        '---------------------------------------------------------------------------
        If FuncUtiles.CuitValido([rem].EntidadDestino.cuil) Then
            Me.txtTitDni.Value = "CUIT/CUIL:"
        Else
            Me.txtTitDni.Value = "DNI:"
        End If
        Me.txtCuiODni.Value = [rem].EntidadDestino.cuitOdni

        Me.txtDomicilio.Value = [rem].EntidadDestino.domicilio.Trim() 'You can Decorate the Domicile if you thing is necesary

        If [rem].EntidadDestino.lst_Telefono.Any() Then
            Me.txtDomicilio.Value &= $" | Tel: {[rem].EntidadDestino.v_telefonos}"
        End If

        If [rem].EntidadDestino.lstMail.Any() Then
            Me.txtDomicilio.Value &= $" | Email: {[rem].EntidadDestino.v_FirstMail}"
        End If

        '************************************************************************
        '*Cargo las lineas de la factura 
        '************************************************************************
        Dim bln_MostrarBonificacionEnComprobante As Boolean = ("1" = parametro.GetValor("BONIFICACION EN FACTURA PRUEBA", "1", "1=Se muestra la bonificación en el comprobante de Factura Prueba. 0=No sale la columna bonificación, y el precio unitario es igual al subtotal dividido la cantidad.", ClsEnumerados.Acceso.Administrador, "VENTA"))

        If ocultarPrecios Then
            bln_MostrarBonificacionEnComprobante = False
            Me.txtTitDescripcion.Width = Me.txtTitDescripcion.Width + Me.txtTitBonificacionFac.Width
            Me.txtTitDescripcion.Width = Me.txtTitDescripcion.Width + Me.txtTitPrecioUnit.Width
            Me.txtTitDescripcion.Width = Me.txtTitDescripcion.Width + Me.txtTitSubtotal.Width
            Me.txtTitTotal.Visible = False
            Me.txtTotal.Visible = False

        End If

        ' id is the invoice line id. Two delivery lines pointing at one invoice line share a table
        ' row.
        Dim SourceFLDetails = From linea In Remito.getSourceLineas
                              Let id = linea.factura_linea_id,
                               descripcion = linea.descripcion,
                               cantidad = cantConSinDecimales(linea.v_cantidad),
                               codigo = linea.cod_bar,
                               vPrecioVta = linea.vPrecioVta,
                               v_subtotal = linea.RemitoLinea.vSubTotal,
                               bonificacion = getImporteOrPorcentaje(linea.RemitoLinea.Factura_Linea),
                               mostrarBonificacion = bln_MostrarBonificacionEnComprobante,
                               mostrarPrecios = Not ocultarPrecios

        ' Same quantity filter as the invoice overload, applied to the formatted string.
        Dim srcFactLin = SourceFLDetails.Where(Function(a) a.cantidad > 0).ToList

        '************************************************************************
        '*Cargo Totales y Formas de Pago
        '************************************************************************

        Me.ctbLineasPresup.DataSource = srcFactLin

        ' Same total as the invoice overload, over the delivery note lines: the vSubTotal sum.
        Me.txtTotal.Value = String.Format("{0:C2}", [rem].lst_RemitoLinea.Sum(Function(x) x.vSubTotal))

        ' Delivery notes never show a price list.
        Me.tbxListaPrecios.Visible = False

        ' Payment methods come from the invoice of the first delivery line. First() throws when
        ' the list is empty.
        Me.txtFormasPago.Value = [rem].lst_RemitoLinea.First().Factura_Linea.Factura.vDetalleFormaPago
        Me.txtObservaciones.Value = [rem].observaciones.Replace("{", "").Replace("}", "")

        '*************************************************
        'valido si Beneficios tiene information
        '*************************************************
        Me.txtBeneficios.Visible = txtBeneficios.Value.Length <> 0

        If Not Me.txtBeneficios.Visible Then ' arreglo para que no me deje el espacio de una linea
            ' Same footer shift as the invoice overload, in the same order.
            Me.txtPieDePagina.Top = Me.txtPieFactura.Top
            Me.txtPieFactura.Top = Me.txtBeneficios.Top
            ReportFooterSection1.Height -= Me.txtBeneficios.Height
        End If

        [rem] = Nothing

    End Sub

#Region "Funciones Auxiliares"


    ''' <summary>
    ''' The argument is late bound. Both the invoice line and the linked invoice line of a delivery
    ''' note must expose precio, cant, bonificacion and vAdicPorcPromocion, or the call fails at run
    ''' time.
    ''' </summary>
    Private Function getImporteOrPorcentaje(ln As Object) As String
        'Busca el porcentaje de la Factura

        Dim strProcentaje As String

        If cfg_Configuracion.Param_MOSTRAR_BONIFICACION_EN_PORCENTAJE = True Then

            Dim mPresup = ln.precio * ln.cant
            If mPresup <> 0 Then
                ' Discount as a share of price times quantity, rounded to 2 places. Price 50,
                ' quantity 4 and discount 20 give 20*100/200 = "10%". A zero base falls back to
                ' the promotion percentage.
                strProcentaje = Math.Round((ln.bonificacion * 100) / mPresup, 2) & "%"
            Else
                strProcentaje = (ln.vAdicPorcPromocion & "%")
            End If

        Else
            strProcentaje = "$ " & Math.Round(ln.bonificacion, 2)
        End If

        Return strProcentaje

    End Function


    ''' <summary>
    ''' Under Option Compare Text the "SI" check also matches "si".
    ''' </summary>
    Private Function cantConSinDecimales(cantidad) As String
        Dim strCantidad As String = ""
        'en vez de usar numeroParaMostrar del objeto.numeroParaMostrar()
        If cfg_Configuracion.Param_PRODUCTO_CANTIDAD_CON_DECIMALES <> "SI" Then

            ' Truncates toward zero, so 2.9 prints "2" and -1.5 prints "-1". Values outside the
            ' Int32 range overflow.
            strCantidad = Convert.ToInt32(Math.Truncate(cantidad))

        Else

            strCantidad = cantidad

        End If

        Return strCantidad
    End Function

#End Region


End Class
