' Fills a Telerik report for an electronic invoice slip, with CargarDatos as the public entry that
' wraps a factura in a factura_electronica and writes issuer, client, totals and legends into the
' report's items. It sets facturaTipo first, because the line projection, the VAT table's
' visibility and EsFacturaAParaMonotributista all read it later. LineasFactura pulls the lines
' from ClsFiscal, and getDescripcionLinea builds each line's text. MostrarQR runs last and encodes
' the voucher into the QR value. Option Compare Text makes string = and <> here ignore case, so
' "a" matches "A".
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Imports modFiscal
Imports modEntities
Imports modFunciones

Public Class rptFacturaEComanda

    ''' <summary>
    ''' Shared between CargarDatos and the helpers; until CargarDatos runs it holds Chr(0), so no
    ''' "A" check passes.
    ''' </summary>
    Private facturaTipo As Char = Nothing

    Public Sub New()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Reads the lines from a ClsFiscal loaded with the invoice and copies code, description,
    ''' quantity and VAT into factura_electronica_linea rows. Amounts are rounded to cents and
    ''' sign-flipped for credit notes.
    ''' </summary>
    Private Function LineasFactura(FacturaElectronica As factura_electronica) As List(Of factura_electronica_linea)
        Dim vFiscal As New ClsFiscal
        ' The lines are read from this same ClsFiscal instance afterwards, so this call must come
        ' first.
        vFiscal.puedeImprimir(FacturaElectronica.Factura)

        Dim Negativo = 1
        ' Credit notes print negative amounts. For example, a subtotal of 10.005 rounds to 10.00
        ' and is printed as -10.00.
        If FacturaElectronica.Factura.tipo_factura = "NOTA DE CREDITO" Then
            Negativo = -1
        End If

        Dim lineas As New List(Of factura_electronica_linea)
        For Each linea In vFiscal.lstLineasFactura()
            Dim l As New factura_electronica_linea
            l.codigo = linea.v_CodigoBarra
            l.descripcion = linea.vDescripcionConfigurada
            l.cantidad = linea.cantidad
            l.iva = linea.iva
            l.tipo_iva = linea.vTipoIvaAdic
            l.subtotal = Redondear(linea.vSubtotalSinIva) * Negativo
            l.subtotal_con_iva = Redondear(linea.v_Subtotal) * Negativo
            lineas.Add(l)
        Next

        Return lineas
    End Function

    Private Function Redondear(Valor As Decimal) As Decimal
        ' ToEven is banker's rounding, so 2.345 gives 2.34 and 2.355 gives 2.36.
        Return Math.Round(Valor, 2, MidpointRounding.ToEven)
    End Function

    Public Sub CargarDatos(Factura As factura)
        Dim FacElect As New factura_electronica(Factura)

        Dim Sucursal As sucursal = Factura.Pto_vta.Sucursal

        ' Must be set before the projection below and before EsFacturaAParaMonotributista, which
        ' both read this field.
        facturaTipo = FeTablas.GetLetraTipoComprobante(FacElect.Factura, FacElect.fe_CodigoTipoComprobante)
        DataSource = Factura

        txtRazonSocial.Value = Sucursal.Empresa.razonsocial

        ' Rnd adds a random fraction to the report name. Replacing commas turns a culture's
        ' decimal comma into a dot, and it also changes any commas in the client name.
        Name = String.Format("{0}{1} {2} {3}", Factura.tipo, Factura.nro_factura, Factura.Entidad.ApeyNom, Rnd()).Replace(",", ".")
        Dim nombreSucursal = ""

        ' A blank branch brand falls back to the company brand.
        If Not String.IsNullOrWhiteSpace(Sucursal.marca) Then
            nombreSucursal = Sucursal.marca
        Else
            nombreSucursal = Sucursal.Empresa.marca
        End If
        txtNombEmpresa.Value = nombreSucursal
        txtNroCuit.Value = Sucursal.Empresa.cuit
        txtNroIngBrutos.Value = Sucursal.Empresa.ingreso_bruto
        txtDireccEmpresa.Value = Sucursal.direccion
        txtCodPostalEmpresa.Value = Sucursal.Localidad.cp
        ' The IVA condition comes from the session's company, not from Sucursal.Empresa as the
        ' other issuer fields do.
        txtCondIVA.Value = ClsVariablesSesion.Instancia.Empresa.condicion_iva.ToUpper
        txtTelefonoEmpresa.Value = Sucursal.telefono


        txtNroPV.Value = FacElect.fe_NumeroPuntoVenta
        ' Date and time come from the invoice's Proceso timestamp, while the QR uses
        ' factura.fecha.
        txtFechaFactura.Value = Format(Factura.Proceso.fechahora, "dd/MM/yyyy")
        txtHoraFactura.Value = Format(Factura.Proceso.fechahora, "HH:mm")
        txtNroTicket.Value = FacElect.fe_NumeroComprobante

        txtFacTipo.Value = facturaTipo
        txtFacTipoCod.Value = FuncUtiles.CerosAIzq(FacElect.fe_CodigoTipoComprobante, 3, "0", True)

        txtCliApeYNom.Value = FacElect.Factura.vEntidadApeYNom

        txtCliCuit.Value = FacElect.fe_NumeroDocumento
        txtCliCondIva.Value = FacElect.Factura.Entidad.iva.ToUpper

        Dim lineas = LineasFactura(FacElect)

        Dim maxCarac As Integer = cfg_Configuracion.Param_MAXIMO_CARACTERES_DESCRIPCION_PRODUCTO
        'Agrupar al elimininar hay langunas (fantasmas)
        ctbLineas.DataSource = (From l In lineas Select fac_tipo = facturaTipo,
                                   l.cantidad,
                                   l.codigo,
                                   l.iva,
                                   l.precio,
                                   l.bonificacion,
                                   l.interes,
                                   l.subtotal,
                                   l.subtotal_con_iva,
                                   l.tipo_iva,
                                   l.unidad_medida,
                                   l.cant_bultos,
                                   l.descripcion,
                                   vDescLinea = getDescripcionLinea(l)).ToList

        ctbIva.DataSource = lineas
        ' The VAT breakdown table is shown only on "A" vouchers.
        If facturaTipo <> "A" Then ctbIva.Visible = False

        txtTotalFactura.Value = FacElect.fe_ImporteTotal

        ' The contained VAT is the VAT of the lines at every rate.
        txtLeyendaArca.Value = "Régimen de Transparencia Fiscal al Consumidor (Ley 27.743)" & vbNewLine &
            $"IVA Contenido: {Format(FacElect.Factura.lst_FacturaLinea.Sum(Function(l) l.TotIvaPeso), "$#,##0.00")}" & vbNewLine &
            $"Otros Impuestos Nacionales Indirectos: {Format(FacElect.fe_ImporteOtrosTributos, "$#,##0.00")}"

        Dim leyendaMonotributista = cfg_Configuracion.Param_LEYENDA_FACTURA_A_MONOTRIBUTISTA
        ' The legend shows only when the invoice is an A issued to a monotributista and the
        ' configured text is not blank. Otherwise the box is hidden.
        If EsFacturaAParaMonotributista(Factura, Sucursal.Empresa) AndAlso Not String.IsNullOrWhiteSpace(leyendaMonotributista) Then
            txtLeyendaFacAMonotributo.Value = leyendaMonotributista
            txtLeyendaFacAMonotributo.Visible = True
        Else
            txtLeyendaFacAMonotributo.Visible = False
        End If

        Dim PagosEnFact = modEntities.parametro.GetValor("PAGOS EN FACTURA ELECTRONICA", "0", "1=Se imprime el detalle de las formas de pago en el comprobante de Factura Electronica. 0=No se imprime.", 0, ClsEnumerados.Acceso.Termitar, "VENTAS")
        ' Only a value of exactly "1" prints the payment detail. Any other value leaves txtPagos
        ' untouched.
        If "1" = PagosEnFact Then
            Dim Fiscal = New modFiscal.ClsFiscal()
            Fiscal.setFactura = Factura

            txtPagos.Value = Fiscal.vStrFormaPagoInfoCuotas(Nothing)
        End If

        txtNroCajero.Value = Factura.Pto_vta.nro
        txtVtoCAE.Value = FacElect.fe_CAEVto

        MostrarQR(Factura, FacElect)
    End Sub

    Private Function EsFacturaAParaMonotributista(Factura As factura, Empresa As empresa) As Boolean

        ' Runs after CargarDatos has set facturaTipo, so non-A vouchers stop here.
        If facturaTipo <> "A" Then Return False

        If Empresa Is Nothing OrElse Factura.Entidad Is Nothing Then
            Return False
        End If

        ' The descriptions are looked up by ids 1 and 6. If either is blank, the fixed text below
        ' is used instead.
        Dim condEmpresaResponsable As String = condicion_iva.GetDescripcionPorAfipId(1, ClsVariablesSesion.Instancia.getConn).ToUpper
        Dim condEntidadMono As String = condicion_iva.GetDescripcionPorAfipId(6, ClsVariablesSesion.Instancia.getConn).ToUpper

        If String.IsNullOrWhiteSpace(condEmpresaResponsable) Then
            condEmpresaResponsable = "RESPONSABLE INSCRIPTO"
        End If

        If String.IsNullOrWhiteSpace(condEntidadMono) Then
            condEntidadMono = "MONOTRIBUTISTA"
        End If

        ' Both sides are trimmed and upper-cased, so a stored "Responsable Inscripto " matches
        ' "RESPONSABLE INSCRIPTO".
        Dim condIvaEmpresa As String = If(Empresa.condicion_iva, "").Trim.ToUpper
        Dim condIvaZonaEntidad As String = If(Factura.Entidad.iva, "").Trim.ToUpper

        Return (condIvaEmpresa = condEmpresaResponsable AndAlso condIvaZonaEntidad = condEntidadMono)
    End Function

    Private Function getTipoIva(l As factura_electronica_linea) As String
        Dim tipoIva = l.tipo_iva
        ' "EX" and "NG" map to words. Any other code prints the rate, so iva 21 gives "21%".
        Select Case tipoIva
            Case "EX" : Return "EXENTO"
            Case "NG" : Return "NO GRAVADO"
            Case Else : Return l.iva & "%"
        End Select
    End Function

    ''' <summary>
    ''' With codigo "123", cantidad 2, precio 0 and iva 21, the result is "Cod.: 123", newline, "2",
    ''' newline, then the truncated description and " (21%)". The code line is left out when codigo
    ''' is blank.
    ''' </summary>
    Private Function getDescripcionLinea(l As factura_electronica_linea) As String
        Dim Descripcion As String = ""
        Dim maxCarac As Integer = cfg_Configuracion.Param_MAXIMO_CARACTERES_DESCRIPCION_PRODUCTO

        If Not String.IsNullOrWhiteSpace(l.codigo) Then
            Descripcion &= String.Format("Cod.: {0}{1}", l.codigo, vbNewLine)
        End If

        Descripcion &= String.Format("{0}", l.cantidad)
        If l.precio > 0 Then
            ' C2 formats the price as currency with two decimals in the current culture.
            Descripcion &= String.Format(" x {0} {1}", String.Format("{0:C2}", l.precio), vbNewLine)
        Else
            Descripcion &= vbNewLine
        End If

        Descripcion &= FuncUtiles.TruncarTexto(l.descripcion, maxCarac, "") & " " & $"({getTipoIva(l)})"
        Return Descripcion
    End Function

    ''' <summary>
    ''' Serializes the voucher fields to JSON, encodes that as ASCII bytes and then as Base64, and
    ''' appends it to the fixed prefix. The barcode item receives the full string.
    ''' </summary>
    Private Sub MostrarQR(factura As factura, FacturaElectronica As factura_electronica)
        Dim QR = "https://www.afip.gob.ar/fe/qr/?p="
        Dim qrVer1 = New afip_qr_ver1() With {
                     .ver = "1",
                     .fecha = factura.fecha.ToString("yyyy-MM-dd"),
                     .cuit = ClsVariablesSesion.Instancia.Empresa.cuit.Replace("-", ""),
                     .ptoVta = factura.Pto_vta.nro,
                     .tipoCmp = FacturaElectronica.fe_CodigoTipoComprobante,
                     .nroCmp = FacturaElectronica.fe_NumeroComprobante,
                     .importe = FacturaElectronica.fe_ImporteTotal,
                     .moneda = FacturaElectronica.fe_Mon,
                     .ctz = FacturaElectronica.fe_MonCtz,
                     .tipoDocRec = FacturaElectronica.DocTipoCodigo,
                     .nroDocRec = FacturaElectronica.fe_NumeroDocumento,
                     .tipoCodAut = "E",
                     .codAut = FacturaElectronica.fe_CAE
                     }

        Dim json = Newtonsoft.Json.JsonConvert.SerializeObject(qrVer1)
        Dim bytes As Byte() = System.Text.Encoding.ASCII.GetBytes(json)

        QR &= System.Convert.ToBase64String(bytes)
        codigoBarra.Value = QR
    End Sub

End Class
