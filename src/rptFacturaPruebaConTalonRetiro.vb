' Fills a Telerik report for a proforma invoice that also carries a pickup stub, taking its data
' from a factura object and from session and configuration settings. Both constructors load the
' branch logo from the session singleton, and the second one first replaces that singleton.
' CargarDatos must be called after construction. It fills the header, the client, the line table,
' the contracts section, the totals and the footers in that order, then copies the header values
' into the stub. Two helpers format each line's discount and quantity according to configuration
' flags.
Option Compare Text

Imports modFunciones
Imports modEntities
Imports Telerik.Reporting.Drawing
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports Telerik.Reporting

Public Class rptFacturaPruebaConTalonRetiro
    Public Sub New()
        InitializeComponent()
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub

    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        ' This call is required by the designer.
        InitializeComponent()

        ' This overwrites the shared session singleton, so every later reader of
        ' ClsVariablesSesion.Instancia sees the session passed in here, not only this report.
        ClsVariablesSesion.Instancia = ClsVarSesion
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Public Sub CargarDatos(Factura As factura, Optional tituloComprobante As String = "")
        If cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE Then picLogoEmpresa.Style.BorderStyle.Default = BorderType.None

        ' Rnd() gives each call a different suffix, so two reports for the same invoice get
        ' distinct names. Commas become periods, which also covers a comma decimal separator in
        ' the random number's text.
        Me.Name = String.Format("{0} {1} {2}", Factura.nro_factura, Factura.Entidad.ApeyNom, Rnd()).Replace(",", ".")

        Dim tituloProforma = ""
        If Factura IsNot Nothing Then
            ' The title is chosen in this order: the point of sale's "proforma_nombre", then the
            ' tituloComprobante argument, then the literal "Proforma".
            tituloProforma = Factura.Pto_vta.getAdicional("proforma_nombre")
        End If

        If String.IsNullOrWhiteSpace(tituloProforma) AndAlso
            Not String.IsNullOrWhiteSpace(tituloComprobante) Then
            tituloProforma = tituloComprobante
        End If

        If String.IsNullOrWhiteSpace(tituloProforma) Then
            tituloProforma = "Proforma"
        End If

        Me.txtTituloProforma.Value = tituloProforma

        Dim datosEmpresa As String = ""

        ' Example: direccion "Main 1" and locality "Centro" with the province flag off build "Main
        ' 1\r\nCentro\r\n". With the flag on they build "Main 1,  Centro\r\nProv,  Country\r\n".
        If Factura.Sucursal.direccion <> "" Then datosEmpresa += Factura.Sucursal.direccion

        If Factura.Sucursal.Localidad.nombre <> "" Then
            If cfg_Configuracion.Param_MOSTRAR_PROVINCIA_PAIS_EN_REPORTES Then
                datosEmpresa += $"{IIf(Factura.Sucursal.direccion <> "", ", ", "")} {Factura.Sucursal.Localidad.nombre}{vbCrLf}{Factura.Sucursal.Localidad.Provincia.nombre},  {Factura.Sucursal.Localidad.Provincia.Pais.nombre}{vbCrLf}"
            Else
                datosEmpresa += $"{vbCrLf}{Factura.Sucursal.Localidad.nombre}{vbCrLf}"
            End If
        ElseIf Factura.Sucursal.direccion <> "" Then
            datosEmpresa += vbCrLf
        End If

        ' Phone and mobile each end with a break, and the email comes last with no trailing break.
        If Factura.Sucursal.telefono <> "" Then datosEmpresa += Factura.Sucursal.telefono & vbCrLf
        If Factura.Sucursal.celular <> "" Then datosEmpresa += Factura.Sucursal.celular & vbCrLf
        If Factura.Sucursal.Entidad.v_FirstMail <> "" Then datosEmpresa += Factura.Sucursal.Entidad.v_FirstMail

        Me.txtDatosEmpresa.Value = datosEmpresa

        Dim fact = Factura
        With fact

            Me.txtFechaImpresion.Value = "Impreso: " & ClsVariablesSesion.Instancia.FechaHora
            Me.txtFechaImpresion.Visible = Not cfg_Configuracion.Param_OCULTAR_FECHA_IMPRESION_FACTURA

            Me.txtNroPresupuesto.Value = .nro_factura
            Me.txtFechaCreacion.Value = Format(.fecha, "dd/MM/yyyy")

            Me.txtCliente.Value = .Cliente.ApeyNom

            ' Only the label depends on CUIT validity; the value always comes from cuitOdni.
            If FuncUtiles.CuitValido(.Cliente.cuil) Then
                Me.txtTitDni.Value = "CUIT/CUIL:"
            Else
                Me.txtTitDni.Value = "DNI:"
            End If
            Me.txtCuiODni.Value = .Cliente.cuitOdni
            Me.txtDomicilio.Value = .Cliente.domicilio.Trim()
            If .Cliente.lst_Telefono.Any Then
                Me.txtDomicilio.Value += " | Tel: " & .Cliente.v_telefonos
            End If
            If .Cliente.lstMail.Any Then
                Me.txtDomicilio.Value += " | Email: " & .Cliente.v_FirstMail
            End If
            ' The discount column is shown only when the parameter's value is "1". This flag is
            ' copied onto every table row as mostrarBonificacion.
            Dim ab As Boolean = "1" = parametro.GetValor("BONIFICACION EN FACTURA PRUEBA", "1", "1=Se muestra la bonificación en el comprobante de Factura Prueba. 0=No sale la columna bonificación, y el precio unitario es igual al subtotal dividido la cantidad.", ClsEnumerados.Acceso.USUARIO_FINAL, "VENTA")

            'Mostrar en otra porpiedad
            Dim mostrarBulto As Boolean = False
            ' The bulto column is shown when any property in the global property list has a name
            ' that appears in this comma-separated parameter.
            Dim strPropiedadBulto As String = parametro.GetValor("PROPIEDAD BULTO", "m2 por CAJA,UNIDAD POR CAJA", "Indicar, separadas por coma, los nombres de las propiedades que permiten indicar la cantidad unitaria por cada bulto. Ej: m2 por CAJA,Metros por Rollo, etc.")
            ' Names are compared case-insensitively after splitting on commas. Spaces around a
            ' comma are trimmed.
            If Not String.IsNullOrWhiteSpace(strPropiedadBulto) AndAlso
                ClsEnumerados.Instancia.lst_Propiedad.Exists(Function(x) strPropiedadBulto.ToLower().Split(",").Any(Function(n) n.Trim = x.nombre.ToLower)) Then
                mostrarBulto = True
            End If
            'Si no tiene propiedad a mostrar, tomo el espacio de Contrato.
            If Not mostrarBulto Then
                ' Without the bulto column, the description header absorbs that column's width so
                ' the row stays full.
                txtTitDescripcion.Width += txtTitBultos.Width
            End If
            ' Cast(Of Object) makes member access on each line late-bound. The Where runs on the
            ' formatted quantity text. For example, with decimals disabled, a quantity of 0.5
            ' becomes "0" and the line is dropped.
            Dim lstLineas = Factura.getSourceLineas.
                Cast(Of Object).
                Select(Function(linea) New With {
                       .id = linea.factura_linea_id,
                       .cantidad = cantConSinDecimales(linea.cant),
                       .descripcion = linea.descripcion,
                       .precio = linea.precio,
                       .v_Subtotal = linea.v_Subtotal,
                       .cant_bultos = linea.vCantBultos,
                       .codigo = linea.cod_bar,
                       .bonificacion = getImporteOrPorcentaje(linea),
                       .v_unidad = linea.vUnidad,
                       .mostrarCantBultos = mostrarBulto,
                       .mostrarBonificacion = ab}).
                Where(Function(a) a.cantidad > 0).ToList

            Me.ctbLineasPresup.DataSource = lstLineas

            'DATOS DE CONTRATOS
            MostrarSeccionContratos(Factura)

            'TOTAL
            ' The total sums every line in lst_FacturaLinea, including lines with zero
            ' quantity that the table leaves out.
            Me.txtTotal.Value = String.Format("{0:C2}", (.lst_FacturaLinea.Sum(Function(x) x.v_Subtotal)))

            'LISTA DE PRECIOS
            Dim listaPrecio = .vListaPrecio
            ' Shown as "nombre - descripcion" of the invoice's price list.
            Me.tbxListaPrecios.Value = listaPrecio.nombre & " - " & listaPrecio.descripcion


            'LAS FORMAS DE PAGO
            Me.txtFormasPago.Value = .vDetalleFormaPago
            ' Braces are stripped from the observation before display.
            Me.txtObservaciones.Value = .observacion.Replace("{", "").Replace("}", "")

            ' Visible is true when the designer-set text is not empty. When it is hidden, the
            ' footer texts move up one slot each and the section shrinks. Both Top values are read
            ' before they are overwritten, so this order must stay.
            Me.txtBeneficios.Visible = Me.txtBeneficios.Value.Length
            If Not Me.txtBeneficios.Visible Then
                Me.txtPieDePagina.Top = Me.txtPieFactura.Top
                Me.txtPieFactura.Top = Me.txtBeneficios.Top
                Me.ReportFooterSection1.Height -= Me.txtBeneficios.Height
            End If

            Me.txtPieFactura.Value = .vPieAdic

            ' This footer legend defaults to empty when the parameter is not configured.
            Me.txtPieDePagina.Value = parametro.GetValor("LEYENDA PIE DE PAGINA COMPROBANTES", "", "Leyenda de pie de pagina para los diferenes comprobantes (prefactura/presupuesto/factura)")

            'Talón de retiro
            Me.txtNroComprobante.Value = Me.txtNroPresupuesto.Value
            ' The stub copies values already set above, so these lines must run after the header
            ' and client fields are filled.
            Me.txtFechaTalon.Value = Me.txtFechaCreacion.Value
            Me.txtNombreClienteTalon.Value = Me.txtCliente.Value
            Me.lblDniTalon.Value = Me.txtTitDni.Value
            Me.txtNroDniTalon.Value = Me.txtCuiODni.Value

        End With
    End Sub
    Private Sub MostrarSeccionContratos(Factura As factura)
        Dim contratosCargados As Boolean = False
        ' The parameter's text "1" or "0" is converted to a Boolean here. The section is built
        ' only when the result is true.
        If parametro.GetValor("DETALLE CONTRATOS EN PROFORMA", "0", "1=Muestra en el comprobante de Factura Prueba una sección con la información de los Contratos asociados al comprobante, si hubieran. 0=No muestra la sección de Contratos.", ClsEnumerados.Acceso.USUARIO_FINAL, "FACTURA, REPORTES") Then
            Dim lstContratos As New List(Of factura_linea)
            ' Contract lines are those whose contrato_id is greater than zero.
            lstContratos.AddRange(Factura.lst_FacturaLinea.FindAll(Function(x) x.contrato_id > 0))

            If lstContratos IsNot Nothing AndAlso lstContratos.Any Then
                contratosCargados = True ' Se le da true si hay algun contrato cargado aunque no haya servicios efectivos a facturar
                ' Grouping by contrato_id and taking each group's first line's Contrato gives one
                ' entry per contract, in the order each contract first appears.
                Dim lstContratosDistinct = lstContratos. _
                    GroupBy(Function(fl) fl.contrato_id, Function(contrato_id, a) New With {contrato_id, .Group = a}).
                    Select(Function(a) a.Group.First.Contrato).ToList

                ' Es necesario ponerle un booleano que indique si se tiene que mostrar el renglón de entidades adhrentes.
                Dim mostrarAdherentes As Boolean = lstContratosDistinct.Exists(Function(x) Not String.IsNullOrWhiteSpace(x.vEntidadesSinTitularStr))

                ' mostrarAdherentes is the same value on every row. It is true if any contract
                ' lists adherents.
                Me.ctbContratos.DataSource = lstContratosDistinct.Select(Function(c) New With {c.id, c.numero, c.vServiciosStr, c.vEntidadesSinTitularStr, mostrarAdherentes, .fecha_inicio = c.fecha_inicio}).ToList

                'Ver si cambia el diseño del informe si no hay adherentes. En ese caso 
                If Not lstContratosDistinct.Exists(Function(x) Not String.IsNullOrWhiteSpace(x.vEntidadesSinTitularStr)) Then
                    ' When no contract has adherents, that column's width goes to the txtAux and
                    ' services columns.
                    Dim ancho = Me.txtContrTitAdh.Width
                    Me.txtAux.Width += ancho
                    Me.txtContrServ.Width += ancho
                End If
            End If
        End If


        ' The table is hidden and the detail band shrinks whenever the parameter is off or there
        ' are no contract lines.
        If Not contratosCargados Then
            Me.ctbContratos.Visible = False
            Me.detail.Height -= Me.ctbContratos.Height
        End If
    End Sub
    ''' <summary>
    ''' Muestra el importe de la bonificaicón o el porcentaje, según parámetro de configuración
    ''' </summary>
    ''' <param name="ln"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function getImporteOrPorcentaje(ln) As String
        ' Percent mode divides the discount by the gross line amount. For example, precio 50 ×
        ' cant 2 with bonificacion 10 gives "10%". A zero gross amount would divide by zero, so it
        ' falls back to the promotion percentage.
        If cfg_Configuracion.Param_MOSTRAR_BONIFICACION_EN_PORCENTAJE Then
            Dim precio = ln.precio * ln.cant
            If precio <> 0 Then
                Return Math.Round(ln.bonificacion * 100 / precio, 2) & "%"
            Else
                Return ln.vAdicPorcPromocion & "%"
            End If
        End If
        ' Amount mode returns the discount rounded to two decimals, for example 12.3456 gives "$
        ' 12.35".
        Return "$ " & Math.Round(ln.bonificacion, 2)
    End Function
    ''' <summary>
    ''' Muestra la cantidad con o sin decimales, según el parámetro de configuración
    ''' </summary>
    ''' <param name="cantidad"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function cantConSinDecimales(cantidad) As String
        Dim res = ""
        ' Under Option Compare Text, any casing of "SI" keeps the decimals. Any other value
        ' truncates toward zero, so 2.75 becomes "2" and -1.5 becomes "-1".
        If modEntities.cfg_Configuracion.Param_PRODUCTO_CANTIDAD_CON_DECIMALES <> "SI" Then
            res = CInt(Math.Truncate(CDec(cantidad)))
        Else
            res = cantidad
        End If
        Return res
    End Function
End Class
