Imports modEntities
Imports modReportes
Imports Telerik.Reporting.Processing

''' <summary>The invoices and sales vouchers that other modules of the ERP print, on rows inserted in MariaDB for the client 992101.</summary>
Public Class DocumentosVentasTests

    ''' <summary>
    ''' Entity id of the test client. Factura deletes every invoice, payment, line, electronic
    ''' voucher and client row tied to this id before inserting it again, so each call starts from
    ''' the same rows.
    ''' </summary>
    Private Const Cliente As Integer = 992101

    Private Shared Function Sql(Texto As String, ParamArray Valores() As Object) As Integer
        Return CInt(Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores))
    End Function

    ''' <summary>
    ''' The client with its CUIT and the point of sale 7 with its voucher settings, then a sale of Tipo: 2 CHAIRS at
    ''' 121 (21% VAT) and 1 TABLE at 50 (exempt), paid in cash; the invoice loaded as the ERP loads it.
    ''' </summary>
    Private Shared Function Factura(Tipo As String, Optional AdicPtoVta As String = Nothing) As factura
        ' The session is started before any SQL because Sql and Mapeo read the connection from
        ' ClsVariablesSesion.Instancia.
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        ' Branch 1 gets entity and town 992100, deleted first so reruns insert them without a
        ' duplicate id; SubTerminosContrato later expects the town POSADAS as LOCALIDAD_SUCURSAL.
        Sql("DELETE FROM entidad WHERE id = 992100")
        Sql("INSERT INTO entidad (id, apellido, domicilio) VALUES (992100, 'SUCURSAL', 'SAN MARTIN 100')")
        Sql("DELETE FROM localidad WHERE id = 992100")
        Sql("INSERT INTO localidad (id, nombre) VALUES (992100, 'POSADAS')")
        Sql("UPDATE sucursal SET entidad_id = 992100, localidad_id = 992100, direccion = 'SAN MARTIN 100' WHERE id = 1")
        ' The company of branch 1 gets the CUIT and name that the reports print:
        ' AutorizacionDescuento shows it hyphenated, the QR carries it as 30712345678, and the
        ' contract's EMPRESA_DNI is its middle part 71234567.
        Sql("UPDATE empresa e JOIN sucursal s ON s.empresa_id = e.id SET e.cuit = '30-71234567-8', e.razonsocial = 'COMERCIAL NORTE SA', e.condicion_iva = 'Responsable Inscripto' WHERE s.id = 1")
        ' The session is started a second time, after the branch, town and company rows are
        ' rewritten, and the rest of the setup and the reports run on this second start.
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        ' Deletes run children first: electronic vouchers, payments and lines before the invoices
        ' they point to, then the client and its entity, so no row is left pointing at a deleted
        ' parent.
        Sql("DELETE fe FROM factura_electronica fe JOIN factura f ON f.id = fe.factura_id WHERE f.entidad_id = @p0", Cliente)
        Sql("DELETE p FROM pago p JOIN factura f ON f.id = p.factura_id WHERE f.entidad_id = @p0", Cliente)
        Sql("DELETE fl FROM factura_linea fl JOIN factura f ON f.id = fl.factura_id WHERE f.entidad_id = @p0", Cliente)
        Sql("DELETE FROM factura WHERE entidad_id = @p0", Cliente)
        Sql("DELETE FROM cliente WHERE entidad_id = @p0", Cliente)
        Sql("DELETE FROM entidad WHERE id = @p0", Cliente)
        ' Point of sale number 7 is removed so the insert below leaves a single point of sale 7.
        Sql("DELETE FROM pto_vta WHERE nro = 7")
        ' The client PEREZ, JUAN, whose cuil 20123456789 is printed as txtRuc by the pre-printed
        ' invoice and is also the document number of the electronic voucher.
        Sql("INSERT INTO entidad (id, apellido, nombre, domicilio, cuil, iva) VALUES (@p0, 'PEREZ', 'JUAN', 'MITRE 55', '20123456789', 'RESPONSABLE INSCRIPTO')", Cliente)
        Sql("INSERT INTO cliente (entidad_id) VALUES (@p0)", Cliente)
        ' adicional holds AdicPtoVta as given: Nothing when omitted, or JSON text such as the
        ' copies list or the attachments name that two tests pass in.
        Dim PtoVta = Sql("INSERT INTO pto_vta (sucursal_id, nro, descripcion, adicional) VALUES (1, 7, 'CAJA 7', @p0)", AdicPtoVta)
        ' The cash payment form is looked up by name and inserted only when missing, so repeated
        ' runs share one row.
        Dim Forma = Mapeo.Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT id FROM forma_pago WHERE nombre = 'EFECTIVO PRUEBA'")
        If Forma Is Nothing Then Forma = Sql("INSERT INTO forma_pago (nombre, tipo) VALUES ('EFECTIVO PRUEBA', 'EFECTIVO')")
        ' A currency row is inserted only when the table is empty.
        If Mapeo.Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT COUNT(*) FROM moneda") = 0 Then Sql("INSERT INTO moneda (nombre, simbolo) VALUES ('PESOS', '$')")
        ' A price list and a process row are inserted on every call; FacturaPrueba prints this
        ' list as its name and description joined by " - ".
        Dim Lista = Sql("INSERT INTO lista_precio (nombre, descripcion) VALUES ('MINORISTA', 'PRECIO AL PUBLICO')")
        Dim Proceso = Sql("INSERT INTO proceso (usuario_id, sucursal_id, fechahora) VALUES (1, 1, '2017-03-10 10:00:00')")
        ' The invoice takes tipo from Tipo (A, B or X in the tests) and the number text
        ' 0007-00000123, which several reports print exactly as stored.
        Dim id = Sql("INSERT INTO factura (proceso_id, entidad_id, usuario_id, sucursal_id, pto_vta_id, lista_precio_id, fecha, tipo_factura, tipo, nro_factura) VALUES (@p0, @p1, 1, 1, @p2, @p3, '2017-03-10 10:00:00', 'VENTA', @p4, '0007-00000123')", Proceso, Cliente, PtoVta, Lista, Tipo)
        ' 2 SILLA at 121 with 21 % VAT: 242 gross, 100 net a unit, 200 net, 42 VAT.
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cod_bar, cantidad, precio, iva) VALUES (@p0, 'SILLA', '779001', 2, 121, 21)", id)
        ' 1 MESA at 50 exempt, so its net and gross are both 50; with SILLA the invoice totals 242
        ' + 50 = 292.
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cod_bar, cantidad, precio, iva) VALUES (@p0, 'MESA', '779002', 1, 50, 0)", id)
        ' The single cash payment is 292, the full gross total, which the reports print as the
        ' paid or total amount.
        Sql("INSERT INTO pago (factura_id, forma_pago_id, importe) VALUES (@p0, @p1, 292)", id, Forma)
        ' The invoice is returned as Mapeo.PorId reads it from the table.
        Return Mapeo.PorId(Of factura)(ClsVariablesSesion.Instancia.getConn, "factura", id)
    End Function

    ''' <summary>The electronic voucher of the invoice: AFIP type Codigo, point of sale 7, number 123 and its CAE.</summary>
    Private Shared Sub Electronica(F As factura, Codigo As Integer)
        ' The voucher number 123 and point of sale 7 are what txtFacNro, txtNroTicket and the
        ' stub's 7-123 show; the CAE is the text asserted as txtPieCAE and as codAut in the QR.
        ' Tests pass Codigo 1 with tipo A and 6 with tipo B.
        Sql("INSERT INTO factura_electronica (factura_id, fe_CodigoTipoComprobante, fe_NumeroPuntoVenta, fe_NumeroComprobante, DocTipoCodigo, fe_NumeroDocumento, fe_FechaCbte, fe_CAE, fe_CAEVto) VALUES (@p0, @p1, 7, 123, 80, '20123456789', '2017-03-10', '69123456789012', '2017-03-20')", F.id, Codigo)
    End Sub

    ' The A invoice shows the net lines, the VAT breakdown by rate, its other tax (IIBB 3 %, 6), the CAE and the AFIP QR of its voucher data.
    <Fact>
    Public Sub FacturaElectronicaA()
        Dim F = Factura("A") : Electronica(F, 1)
        ' The inner Sql inserts the IIBB tax at 3 and returns its id for @p1; the invoice tax of 6
        ' is 3 % of the 200 net.
        Sql("INSERT INTO factura_impuesto (factura_id, impuesto_id, importe) VALUES (@p0, @p1, 6)", F.id, Sql("INSERT INTO impuesto (nombre, valor) VALUES ('IIBB MISIONES', 3)"))
        Dim r As New rptFacturaElectronica
        r.CargarDatos(F)
        ' ReportProcessor.Listar gives the rendered report as text, with items as "name: value"
        ' lines and table rows as values joined by " | ", separated by vbLf.
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains("txtFacTipo: A", Listado)
        Assert.Contains("txtFacNro: 123", Listado)
        ' Without adicional on the point of sale, the only copy is ORIGINAL.
        Assert.Contains("tipoCopia | idCopia" & vbLf & "  ORIGINAL | ORIGINAL", Listado)
        ' The A invoice prints SILLA at its net subtotal, 2 × 100 = 200.
        Assert.Contains("| SILLA |  | 200,00 | 779001 |", Listado)
        Assert.Contains("| G | 1 | 0 | 0 | 0 | False | 0 | 21,00 | 100,00 | 0,00 | False | True | False | 242,00", Listado)
        ' The breakdown row for 21 %: VAT 42 on a base of 200.
        Assert.Contains("21,00% | 42,00 | 200,00", Listado)
        ' Net 200, tax 6, total 298 = 292 gross plus the 6 of IIBB.
        Assert.Contains("| 200,00 | 0 | 0 | 6,0000 | 298,0000", Listado)
        Assert.Contains("detalleIIBB | descripcionIIBB | porcentajeIIBB | importeIIBB" & vbLf & "     | IIBB MISIONES | 3,0000 | 6,0000", Listado)
        Assert.Contains("txtPieCAE: 69123456789012", Listado)
        ' The QR barcode is read by reflection from the non-public instance property codigoBarra,
        ' so renaming that property breaks this test.
        Dim Codigo = DirectCast(r.GetType.GetProperty("codigoBarra", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(r), Telerik.Reporting.Barcode)
        ' The barcode value carries its data after "?p=": IndexOf + 3 skips those three
        ' characters, and the rest is Base64 decoded as ASCII into JSON text.
        Dim Qr = Text.Encoding.ASCII.GetString(Convert.FromBase64String(Codigo.Value.Substring(Codigo.Value.IndexOf("?p=") + 3)))
        ' The company CUIT appears as a bare number, 30-71234567-8 without hyphens.
        Assert.Contains("""cuit"":30712345678", Qr)
        Assert.Contains("""codAut"":69123456789012", Qr)
        ' A second line at 21 % joins the first in one row of the VAT breakdown.
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cod_bar, cantidad, precio, iva) VALUES (@p0, 'BANCO', '779003', 1, 121, 21)", F.id)
        r = New rptFacturaElectronica
        ' The invoice is read again after the insert, and a new report is built from it.
        r.CargarDatos(Mapeo.PorId(Of factura)(ClsVariablesSesion.Instancia.getConn, "factura", F.id))
        Assert.Contains("21,00% | 63,00 | 300,00", ReportProcessor.Listar(r))
    End Sub

    ' The B invoice with its pick-up stub: gross lines and the stub with the voucher's number and the client.
    <Fact>
    Public Sub FacturaElectronicaConTalonRetiro()
        Dim F = Factura("B") : Electronica(F, 6)
        ' LIBRO 221 at 10.5 % contains 221 − 221 / 1.105 = 221 − 200 = 21 of VAT.
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cod_bar, cantidad, precio, iva) VALUES (@p0, 'LIBRO', '779003', 1, 221, 10.5)", F.id)
        Dim r As New rptFacturaElectronicaConTalonRetiro
        r.CargarDatos(F)
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains("tipoCopia | idCopia" & vbLf & "  ORIGINAL | ORIGINAL", Listado)
        ' The B invoice prints the gross unit price 121, not the net 100 of the A invoice.
        Assert.Contains("1 | 0 | False | 779001 | SILLA | 2,0000 | 121,00 |", Listado)
        ' The stub number joins the voucher's point of sale and number, 7-123, not the invoice's
        ' 0007-00000123.
        Assert.Contains("txtNroComprobante: 7-123", Listado)
        Assert.Contains("txtNombreClienteTalon: PEREZ, JUAN", Listado)
        ' The contained VAT is that of every rate: 42 at 21 % and 21 at 10.5 %.
        Assert.Contains("IVA Contenido: $63,00", Listado)
    End Sub

    ' The A invoice's two lines net of VAT (2 SILLA at 121 with 21%: 100 each, 200, 242 with VAT; 1 MESA exempt at 50) and the service period.
    <Fact>
    Public Sub FacturaElectronicaWsmtxa()
        Dim F = Factura("A") : Electronica(F, 1)
        ' Service period and payment due date are only set on the electronic voucher row.
        Sql("UPDATE factura_electronica SET fe_FechaServicioDesde = '2017-03-01', fe_FechaServicioHasta = '2017-03-31', fe_FchVtoPago = '2017-04-10' WHERE factura_id = @p0", F.id)
        Dim r As New rptFacturaElectronicaWsmtxa
        r.CargarDatos(F)
        Dim Listado = ReportProcessor.Listar(r)
        ' The report's DataSource is the electronic voucher: its emission date is the voucher date
        ' from Electronica, and its due date is fe_FchVtoPago set above.
        Assert.Equal({#3/10/2017#, #4/10/2017#}, {CType(r.DataSource, factura_electronica).fe_FechaEmision, CType(r.DataSource, factura_electronica).fe_FechaVencimientoPago})
        Assert.Contains("txtCliApeYNom: PEREZ, JUAN", Listado)
        Assert.Contains("txtPieCAE: 69123456789012", Listado)
        ' CStr formats the date in the current culture, so the expected text matches the report
        ' only when both use that culture.
        Assert.Contains("txtFacDesde: " & CStr(#3/1/2017#), Listado)
        Assert.Contains("txtFacHasta: " & CStr(#3/31/2017#), Listado)
        ' Lines net of VAT: SILLA 121 / 1.21 = 100, 2 × 100 = 200, 242 with VAT; MESA exempt at 50
        ' on both sides.
        Assert.Contains("[crtLineasFacA]" & vbLf & "    codigo | descripcion | cantidad | unidad_medida | precio | bonificacion | subtotal | iva | subtotal_con_iva" & vbLf &
                        "    779001 | SILLA | 2,0000 | 07 | 100,00 | 0,0000 | 200,00 | 21,00 | 242,00" & vbLf & "    779002 | MESA | 1,0000 | 07 | 50,00 | 0,0000 | 50,00 | 0,00 | 50,00", Listado)
    End Sub

    ' The parent takes the point of sale's default copies and embeds the electronic invoice once.
    <Fact>
    Public Sub FEPadreEmbebeLaFacturaConLasCopiasDelPuntoDeVenta()
        ' The point of sale's adicional JSON lists two copies, ORIGINAL and DUPLICADO.
        Dim F = Factura("A", "{""copias"":""ORIGINAL,DUPLICADO""}") : Electronica(F, 1)
        Dim r As New rptFEPadre
        r.CargarDatos(F)
        Dim Listado = ReportProcessor.Listar(r)
        ' parCopias holds the copy names in the order of the JSON list.
        Assert.Equal({"ORIGINAL", "DUPLICADO"}, CType(r.ReportParameters("parCopias").Value, IEnumerable).Cast(Of Object).Select(Function(x) CStr(x)))
        ' Voucher type 1 is printed with three digits.
        Assert.Contains("txtFacTipoCod: 001", Listado)
        ' Total 292 with no other taxes, since this invoice has no IIBB row.
        Assert.Contains("| 200,00 | 0 | 0 | 0 | 292,00", Listado)
        ' Assert.Single over the trimmed lines requires the CAE line exactly once, even though two
        ' copies are configured.
        Assert.Single(Listado.Split({vbLf}, StringSplitOptions.None).Where(Function(l) l.Trim = "txtPieCAE: 69123456789012"))
    End Sub

    <Fact>
    Public Sub FacturaEComanda()
        Dim F = Factura("B") : Electronica(F, 6)
        Dim r As New rptFacturaEComanda
        r.CargarDatos(F)
        Dim Listado = ReportProcessor.Listar(r)
        ' The ticket number is the electronic voucher number 123.
        Assert.Contains("txtNroTicket: 123", Listado)
        Assert.Contains("txtTotalFactura: 292,00", Listado)
        ' The contained VAT is that of every rate: 42 at 21 % and 21 at 10.5 %.
        F = Factura("B") : Electronica(F, 6)
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cod_bar, cantidad, precio, iva) VALUES (@p0, 'LIBRO', '779003', 1, 221, 10.5)", F.id)
        r = New rptFacturaEComanda
        r.CargarDatos(F)
        Assert.Contains("IVA Contenido: $63,00", ReportProcessor.Listar(r))
    End Sub

    ' The point of sale attaches the discount authorization after the invoice, in one book.
    <Fact>
    Public Sub ComprobanteConAdjuntosAgregaLaAutorizacion()
        ' The attachments key of the point of sale names the authorization report to add after the
        ' invoice.
        Dim F = Factura("B", "{""comprobante_factura_adjuntos"":""AUTORIZACION DESCUENTO ECOM""}") : Electronica(F, 6)
        Dim CtaCte = Sql("INSERT INTO forma_pago (nombre, tipo) VALUES ('CUENTA PRUEBA', 'CTA CTE')")
        ' Besides the 292 in cash, the invoice gets a current-account payment of 100.
        Sql("INSERT INTO pago (factura_id, forma_pago_id, importe) VALUES (@p0, @p1, 100)", F.id, CtaCte)
        Dim fe As New rptFacturaElectronica
        fe.CargarDatos(F)
        ' Armar takes the loaded invoice report and the invoice and returns the combined book that
        ' is listed.
        Dim Listado = ReportProcessor.Listar(rptComprobanteConAdjuntos.Armar(fe, F))
        ' The authorization's section title, built from tipo B and the invoice number, must appear
        ' at or after the invoice's CAE line.
        Assert.InRange(Listado.IndexOf("[Autorizacion de Compra FC B 0007-00000123]"), Listado.IndexOf("txtPieCAE: 69123456789012"), Integer.MaxValue)
    End Sub

    <Fact>
    Public Sub AutorizacionDescuento()
        Dim r As New rptAutorizacionDescuento
        r.CargarDatos(Factura("B"))
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains("Apellido y Nombres: PEREZ, JUAN", Listado)
        ' The company CUIT is printed hyphenated, as stored.
        Assert.Contains("CUIT N° 30-71234567-8", Listado)
    End Sub

    <Fact>
    Public Sub ChequeraFacturaVta()
        Dim r As New rptChequeraFacturaVta(ClsVariablesSesion.Instancia)
        r.CargarDatos(Factura("B"))
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains("txtCliente: PEREZ, JUAN", Listado)
        ' The voucher number is the invoice's number text as stored.
        Assert.Contains("txtNroComprobante: 0007-00000123", Listado)
    End Sub

    <Fact>
    Public Sub Comanda()
        Dim r As New rptComanda
        Dim F = Factura("B")
        Sql("UPDATE factura_linea SET promocion_linea_id = 4 WHERE factura_id = @p0 AND descripcion = 'SILLA'", F.id)
        r.CargarDatos(F)
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains("txtCliente: PEREZ, JUAN", Listado)
        Assert.Contains("| 4 | SILLA | SILLA | 779001 |", Listado)
    End Sub

    <Fact>
    Public Sub ComprobanteBajaStockComanda()
        Dim r As New rptComprobanteBajaStockComanda(ClsVariablesSesion.Instancia)
        r.CargarDatos(Factura("B"))
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains("txtEntidad: PEREZ, JUAN", Listado)
        ' The total is the gross 292.
        Assert.Contains("txtTotal: Total: $292,00", Listado)
    End Sub

    <Fact>
    Public Sub ComprobanteExpediciones()
        Dim r As New rptComprobanteExpediciones
        r.CargarDatos(Factura("B"))
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains("txtNroPresupuesto: 0007-00000123", Listado)
    End Sub

    <Fact>
    Public Sub ComprobanteVenta()
        Dim r As New rptComprobanteVenta(ClsVariablesSesion.Instancia)
        r.CargarDatos(Factura("B"))
        Dim Listado = ReportProcessor.Listar(r)
        ' Quantity, description, code, unit price 121 and subtotal 2 × 121 = 242.
        Assert.Contains("2,0000 | 2 | SILLA | 779001 | 121 | 242 | 0", Listado)
    End Sub

    ' A pre-invoice's voucher: a discounted line prints its discounted price, the one its subtotal is made of.
    <Fact>
    Public Sub ComprobanteVentaPrefacturaConBonificacion()
        ' Factura is called only for its setup of session, branch and client; its invoice is not
        ' used.
        Factura("B")
        Dim Pf = Sql("INSERT INTO prefactura (nro_prefactura, tipo_factura, entidad_id, usuario_id, sucursal_id, fecha) VALUES ('0007-00000055', 'VENTA', @p0, 1, 1, '2017-03-10')", Cliente)
        ' One SILLA line: 2 at 121 with bonificacion 42 and 21 % VAT.
        Sql("INSERT INTO prefactura_linea (prefactura_id, descripcion, cod_bar, cantidad, precio, bonificacion, iva) VALUES (@p0, 'SILLA', '779001', 2, 121, 42, 21)", Pf)
        Dim r As New rptComprobanteVenta(ClsVariablesSesion.Instancia)
        ' No invoice is passed; the voucher is built from the pre-invoice alone.
        r.CargarDatos(Nothing, False, Mapeo.PorId(Of prefactura)(ClsVariablesSesion.Instancia.getConn, "prefactura", Pf))
        Assert.Contains("| SILLA | 779001 | 100 | 200 |", ReportProcessor.Listar(r))
    End Sub

    ' The lines are sorted by description, the total includes every line.
    <Fact>
    Public Sub FacturaNoConciliada()
        Dim r As New rptFacturaNoConciliada
        ' FacturaNoConciliada takes the session and an X invoice.
        r.CargarDatos(ClsVariablesSesion.Instancia, Factura("X"))
        Dim Listado = ReportProcessor.Listar(r)
        ' MESA sorts before SILLA, and SILLA shows 121 and 2 × 121 = 242.
        Assert.True(Listado.IndexOf("| MESA |") < Listado.IndexOf("| SILLA | 121 | 242,00"))
        ' 242 + 50 = 292.
        Assert.Contains("tbxTotal: 292,00", Listado)
    End Sub

    <Fact>
    Public Sub FacturaNoConciliadaSrJalravio()
        Dim r As New rptFacturaNoConciliadaSrJalravio
        r.CargarDatos(ClsVariablesSesion.Instancia, Factura("X"))
        Assert.Contains("| SILLA | 121 | 242,00", ReportProcessor.Listar(r))
    End Sub

    <Fact>
    Public Sub FacturaPreImpreso()
        Dim r As New rptFacturaPreImpreso
        r.CargarDatos(Factura("B"))
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains("txtRuc: 20123456789", Listado)
        Assert.Contains("txtImporteTotal: 292,00", Listado)
    End Sub

    ' A line at 10 % VAT fills the 10 % column with its subtotal, one at 5 % the 5 % column (the rate read in the users' culture).
    <Fact>
    Public Sub FacturaPreImpreso_ColumnasIva5Y10()
        Dim F = Factura("B")
        ' One multi-row insert reuses @p0: TE 1 × 110 at 10 % and PAN 2 × 105 at 5 %.
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cod_bar, cantidad, precio, iva) VALUES (@p0, 'TE', '779003', 1, 110, 10), (@p0, 'PAN', '779004', 2, 105, 5)", F.id)
        Dim r As New rptFacturaPreImpreso
        r.CargarDatos(Mapeo.PorId(Of factura)(ClsVariablesSesion.Instancia.getConn, "factura", F.id))
        Dim Listado = ReportProcessor.Listar(r)
        ' TE's subtotal 110 lands in the 10 % column.
        Assert.Contains("1 | TE | 110,0000 | 0 | 10,00 | 0 | 0 | 110,00 | ", Listado)
        ' PAN's subtotal 2 × 105 = 210 lands in the 5 % column.
        Assert.Contains("2 | PAN | 105,0000 | 0 | 5,00 | 0 | 210,00 | 0 | ", Listado)
        ' VAT contained at 5 %: 210 − 210 / 1.05 = 10.
        Assert.Contains("txtIVA5: 10,00", Listado)
        ' VAT contained at 10 %: 110 − 110 / 1.10 = 10.
        Assert.Contains("txtIVA10: 10,00", Listado)
    End Sub

    <Fact>
    Public Sub FacturaPreImpresoBelvitixPy()
        Dim r As New rptFacturaPreImpresoBelvitixPy
        Dim F = Factura("B")
        ' QUESO is a fractional quantity: 1.5 × 100 = 150, exempt.
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cod_bar, cantidad, precio, iva) VALUES (@p0, 'QUESO', '779003', 1.5, 100, 0)", F.id)
        r.CargarDatos(F)
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains("779001 | 2 | SILLA | 121 |", Listado)
        ' A weighed line prints its fractional quantity and that quantity's subtotal.
        Assert.Contains("779003 | 1,5 | QUESO | 100 | 0 | 0 | 0 | 0 | 0 | 0,00 | 1,5 | 150 |", Listado)
    End Sub

    <Fact>
    Public Sub FacturaPreImpresoGarsania()
        Dim r As New rptFacturaPreImpresoGarsania
        r.CargarDatos(Factura("B"))
        Dim Listado = ReportProcessor.Listar(r)
        ' Garsania prints the net unit 100 beside the gross subtotal 242.
        Assert.Contains("779001 | 2 | 2 | SILLA | 100 | 242 |", Listado)
        ' The payment form's name is followed by its amount, 292.
        Assert.Contains("txtFormaPago: EFECTIVO PRUEBA 292,00", Listado)
        ' A weighed line prints its fractional quantity and that quantity's subtotal.
        Dim F = Factura("B")
        Sql("INSERT INTO factura_linea (factura_id, descripcion, cod_bar, cantidad, precio, iva) VALUES (@p0, 'QUESO', '779003', 1.5, 100, 0)", F.id)
        r = New rptFacturaPreImpresoGarsania
        r.CargarDatos(F)
        Assert.Contains("779003 | 1,5 | 1,5 | QUESO | 100 | 150 |", ReportProcessor.Listar(r))
    End Sub

    ' The book holds the Belvitix pre-printed invoice; its line shows the net price 100 of 121 with 21% VAT.
    <Fact>
    Public Sub FacturaPreImpresoZenriLinBelvitix()
        Dim r As New rptFacturaPreImpresoZenriLinBelvitix(ClsVariablesSesion.Instancia)
        r.CargarDatos(Factura("B"))
        Dim Listado = ReportProcessor.Listar(r)
        ' The listing shows the embedded Belvitix report as a bracketed section.
        Assert.Contains("[rptFacturaPreImpresoBelvitix]", Listado)
        ' The net unit 100 of 121 with the 21 % rate.
        Assert.Contains("779001 | 2 | SILLA | 100 | 0 | 21,00 |", Listado)
    End Sub

    <Fact>
    Public Sub FacturaPrueba()
        Dim r As New rptFacturaPrueba(ClsVariablesSesion.Instancia)
        r.CargarDatos(Factura("X"))
        Dim Listado = ReportProcessor.Listar(r)
        Assert.Contains("txtCliente: PEREZ, JUAN", Listado)
        ' The price list's name and description, joined by " - ".
        Assert.Contains("tbxListaPrecios: MINORISTA - PRECIO AL PUBLICO", Listado)
    End Sub

    <Fact>
    Public Sub FacturaPruebaComanda()
        Dim r As New rptFacturaPruebaComanda
        r.CargarDatos(Factura("X"))
        Assert.Contains("txtCliApeYNom: PEREZ, JUAN", ReportProcessor.Listar(r))
    End Sub

    <Fact>
    Public Sub FacturaPruebaConTalonRetiro()
        Dim r As New rptFacturaPruebaConTalonRetiro(ClsVariablesSesion.Instancia)
        r.CargarDatos(Factura("X"))
        Assert.Contains("txtNombreClienteTalon: PEREZ, JUAN", ReportProcessor.Listar(r))
    End Sub

    <Fact>
    Public Sub FacturaVentaCopia()
        Dim r As New rptFacturaVentaCopia
        r.CargarDatos(Factura("B"))
        Dim Listado = ReportProcessor.Listar(r)
        ' The row repeats the client's name after code, description, quantity, price 121 and
        ' subtotal 242.
        Assert.Contains("779001 | SILLA | 2 | 121,00 | 242 | PEREZ, JUAN |", Listado)
        Assert.Contains("txtImporteTotal: 292,00", Listado)
    End Sub

    ' Each order fills the Pribe-Vex sheet twice, side by side: branch, seller, driver of the zone, client and its lines; a first print is no copy.
    <Fact>
    Public Sub PedidoDuplicado_CadaPedidoEnDosCopias()
        ' This test builds an order instead of an invoice, so it starts the session itself and
        ' does not call Factura.
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("UPDATE sucursal SET direccion = 'COLON 5', telefono = '3764-400000' WHERE id = 1")
        Sql("INSERT INTO entidad (id, apellido) VALUES (992102, 'ROJAS')")
        Sql("INSERT INTO usuario (id, entidad_id, usuario) VALUES (992102, 992102, 'rojas')")
        ' The zone's driver is user 992102, and the client branch below lies in that zone; the
        ' report prints that user's login, rojas, as the driver.
        Dim Zona = Sql("INSERT INTO zona (nombre, usuario_chofer_id) VALUES ('CENTRO', 992102)")
        Sql("INSERT INTO entidad (id, apellido, nombre, domicilio, cuil) VALUES (@p0, 'PEREZ', 'JUAN', 'MITRE 55 ', '20123456786')", Cliente)
        Sql("INSERT INTO cliente (entidad_id) VALUES (@p0)", Cliente)
        ' The client's phone is printed as area code and number joined by a hyphen, 376-4111111.
        Sql("INSERT INTO telefono (entidad_id, cod_area, numero) VALUES (@p0, '376', '4111111')", Cliente)
        Dim Sucursal = Sql("INSERT INTO cliente_sucursal (cliente_id, nombre, zona_id) VALUES (@p0, 'CASA', @p1)", Cliente, Zona)
        Dim Silla = Sql("INSERT INTO producto (cod_bar, descripcion) VALUES ('779001', 'SILLA')")
        Dim Id = Sql("INSERT INTO pedido (nro, cliente_sucursal_id, sucursal_id, usuario_id, fechahora, observaciones) VALUES ('P-41', @p0, 1, 1, '2017-03-10 10:00:00', 'ENTREGAR TARDE')", Sucursal)
        ' SILLA 3 × 100 with bonificacion 30 gives 270; FLETE has product 0 and quantity 0 and is
        ' left out of both the rows and the article count.
        Sql("INSERT INTO pedido_linea (pedido_id, producto_id, descripcion, cantidad, precio, bonificacion) VALUES (@p0, @p1, 'SILLA', 3, 100, 30), (@p0, 0, 'FLETE', 0, 50, 0)", Id, Silla)
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim r As New rptPedidoDuplicado
        ' Orders are loaded by id; no invoices are passed.
        r.CargarDatos(pedido.FillListByPedidoIdsIds(New List(Of Integer) From {Id}, ClsVariablesSesion.Instancia.getConn), Nothing)
        Dim Listado = ReportProcessor.Listar(r)
        ' A report built from orders is named with "Pedidos ", one built from invoices with
        ' "Facturas ".
        Assert.StartsWith("Pedidos ", r.Name)
        Assert.DoesNotContain("ES COPIA", Listado)
        ' The order number appears on exactly two lines, one for each side of the sheet.
        Assert.Equal(2, Listado.Split({vbLf}, StringSplitOptions.None).Count(Function(l) l.Trim = "txtNroPedido: P-41"))
        Assert.Contains("3764-400000", Listado)
        ' The seller is user 1, who placed the order, printed as admin.
        Assert.Contains("txtVendedorApeyNomb: admin", Listado)
        Assert.Contains("txtChoferApeyNom: rojas", Listado)
        Assert.Contains("txtTitDni: CUIT/CUIL:", Listado)
        Assert.Contains("txtDomicilio: MITRE 55 | Tel: 376-4111111", Listado)
        Assert.Contains("| 3 | SILLA | 100,0000 | 270,00000000 | 779001 | $ 30,00", Listado)
        Assert.DoesNotContain("FLETE", Listado)
        Assert.Contains("txtArticulos: Articulos: 1", Listado)
    End Sub

    ' Without orders, each invoice fills one sheet: a reprint with the copy legend, a local delivery sold directly, its payments and promotion legend;
    ' delivered by a driver without client branch, no driver shown.
    <Fact>
    Public Sub PedidoDuplicado_FacturaSinDuplicado()
        Dim F = Factura("X")
        ' Local delivery is set, and the invoice's JSON carries the promotion legend.
        Sql("UPDATE factura SET entrega_local = 1, json = '{""leyendaDescuentoReparto"":""5% OFF""}' WHERE id = @p0", F.id)
        ' This parameter turns on the copy legend when invoices are reprinted.
        Sql("INSERT INTO parametro (nombre, valor) VALUES ('MOSTRAR LEYENDA COPIA EN REIMPRESION FACTURAS', '1')")
        ' The invoice is read again so the report sees both updates.
        F = Mapeo.PorId(Of factura)(ClsVariablesSesion.Instancia.getConn, "factura", F.id)
        Dim r As New rptPedidoDuplicado
        r.CargarDatos(Nothing, New List(Of factura) From {F}, False, True)
        Dim Listado = ReportProcessor.Listar(r)
        Assert.StartsWith("Facturas ", r.Name)
        ' An invoice without an order shows its tipo and number, X 0007-00000123, once.
        Assert.Single(Listado.Split({vbLf}, StringSplitOptions.None).Where(Function(l) l.Trim = "txtNroPedido: X 0007-00000123"))
        Assert.Contains("txtComprobante: Proforma Nro.", Listado)
        Assert.Contains("txtEsCopia: ES COPIA", Listado)
        ' Local delivery prints Venta Directa as the driver and omits the driver label line.
        Assert.Contains("txtChoferApeyNom: Venta Directa", Listado)
        Assert.DoesNotContain("txtChofer:", Listado)
        Assert.Contains("| 1 | MESA | 50,0000 | 50,00 |", Listado)
        ' Packages count the line quantities: 2 SILLA + 1 MESA = 3.
        Assert.Contains("txtCantidad: Bultos: 3", Listado)
        Assert.Contains("txtFormasPago: EFECTIVO PRUEBA", Listado)
        Assert.Contains("txtDetallePromocion: 5% OFF", Listado)
        ' Delivered by a driver, but the invoice has no client branch: no zone, so no driver.
        Sql("UPDATE factura SET entrega_local = 0 WHERE id = @p0", F.id)
        r = New rptPedidoDuplicado
        r.CargarDatos(Nothing, New List(Of factura) From {Mapeo.PorId(Of factura)(ClsVariablesSesion.Instancia.getConn, "factura", F.id)}, False, True)
        Listado = ReportProcessor.Listar(r)
        Assert.Contains("txtCliente: PEREZ, JUAN", Listado)
        Assert.DoesNotContain("txtChofer:", Listado)
        Assert.DoesNotContain("Venta Directa", Listado)
    End Sub

    ' The contract's terms: the products of the invoice, its current-account instalments in figures and words, the company and the branch's town, in its text.
    <Fact>
    Public Sub SubTerminosContrato_FacturaEnCuotas()
        Dim F = Factura("B")
        ' A product TV and a warranty service; the TV line links the product and the GARANTIA line
        ' links the service at price 0.
        Dim Tv = Sql("INSERT INTO producto (cod_bar, descripcion) VALUES ('779010', 'TV')")
        Dim Garantia = Sql("INSERT INTO servicio (descripcion, tipo) VALUES ('GARANTIA EXTENDIDA', 'GARANTIA')")
        Sql("INSERT INTO factura_linea (factura_id, producto_id, descripcion, cod_bar, cantidad, precio) VALUES (@p0, @p1, 'TV', '779010', 1, 600)", F.id, Tv)
        Sql("INSERT INTO factura_linea (factura_id, servicio_id, descripcion, cantidad, precio) VALUES (@p0, @p1, 'GARANTIA', 1, 0)", F.id, Garantia)
        Dim CtaCte = Sql("INSERT INTO forma_pago (nombre, tipo) VALUES ('CUENTA PRUEBA', 'CTA CTE')")
        Dim Pago = Sql("INSERT INTO pago (factura_id, forma_pago_id, importe) VALUES (@p0, @p1, 600)", F.id, CtaCte)
        ' Six current-account instalments of 100 on the 600 payment: 6 × 100 = 600.
        Sql("INSERT INTO pago_ctacte (pago_id, cuotas, importe_cuota) VALUES (@p0, 6, 100)", Pago)
        Dim r As New rptSubTerminosContrato
        r.CargarDatos(Mapeo.PorId(Of factura)(ClsVariablesSesion.Instancia.getConn, "factura", F.id))
        Dim Valor = Function(Nombre As String) CStr(r.ReportParameters(Nombre).Value)
        ' The contract page's text with each parameter placeholder filled in.
        Dim Texto = Pagina(r, "HtmlPage1")
        Assert.Contains("la suma de pesos SEISCIENTOS ($ ", Texto)
        Assert.Contains("en SEIS (6) cuotas mensuales y consecutivas de pesos CIEN ($ ", Texto)
        ' Only the TV line, which has a producto_id, is described with its quantity and code;
        ' SILLA and MESA, inserted without one, do not appear.
        Assert.Equal("1,0000 TV COD.779010 + GAREX + GAS AD", Valor("DESCRIPCION_FACTURA"))
        Assert.Equal("6", Valor("CUOTAS"))
        Assert.Equal("SEIS", Valor("CUOTAS_LETRAS"))
        Assert.Equal("CIEN", Valor("IMPORTE_CUOTAS_LETRAS"))
        Assert.Equal("SEISCIENTOS", Valor("IMPORTE_TOTAL_LETRAS"))
        Assert.Equal("COMERCIAL NORTE SA", Valor("EMPRESA_RAZON_SOCIAL"))
        ' The company document is the middle part of the CUIT 30-71234567-8.
        Assert.Equal("71234567", Valor("EMPRESA_DNI"))
        Assert.Equal("POSADAS", Valor("LOCALIDAD_SUCURSAL"))
        ' The report name ends with the client's first name.
        Assert.Equal("CONTRATO DE ADHESION Y O APERTURA DE CREDITO JUAN", r.Name)
    End Sub

    ''' <summary>The text of the report's page item Nombre with each {Parameters.X.Value} replaced by the parameter's value.</summary>
    Private Shared Function Pagina(r As Telerik.Reporting.Report, Nombre As String) As String
        ' Finds the item named Nombre anywhere below the report (Single requires exactly one
        ' match), casts it to an HtmlTextBox and replaces each placeholder with CStr of the
        ' parameter's value, so {Parameters.CUOTAS.Value} becomes 6.
        Return Text.RegularExpressions.Regex.Replace(CType(r.Items.Find(Nombre, True).Single, Telerik.Reporting.HtmlTextBox).Value, "\{Parameters\.(\w+)\.Value\}", Function(m) CStr(r.ReportParameters(m.Groups(1).Value).Value))
    End Function

    ' The guarantors' section: the holder's block, one block for each guarantor, and blank ones up to two guarantors; a block's text shows the guarantor's name and DNI.
    <Fact>
    Public Sub SubGarantes_TitularGaranteYUnoEnBlanco()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        ' The holder has a document and an address but no phone, so his phone shows as dots.
        Sql("INSERT INTO entidad (id, apellido, nombre, nro_documento, domicilio) VALUES (@p0, 'PEREZ', 'JUAN', 30111222, 'MITRE 55')", Cliente)
        Sql("INSERT INTO cliente (entidad_id) VALUES (@p0)", Cliente)
        ' The guarantor gets a generated id, a document and a phone, but no address.
        Dim Garante = Sql("INSERT INTO entidad (apellido, nombre, nro_documento) VALUES ('GOMEZ', 'LUIS', 20333444)")
        Sql("INSERT INTO telefono (entidad_id, cod_area, numero) VALUES (@p0, '376', '4222222')", Garante)
        Dim r As New rptSubGarantes
        r.CargarDatos(modEntities.cliente.GetByEntidadId(Cliente), New List(Of entidad) From {Mapeo.PorId(Of entidad)(ClsVariablesSesion.Instancia.getConn, "entidad", Garante)})
        ' Collects the subreports placed in the report's sections, in item order, and takes the
        ' Report of each InstanceReportSource.
        Dim Bloques = r.Items.Cast(Of Telerik.Reporting.ReportItemBase).SelectMany(Function(s) s.Items.OfType(Of Telerik.Reporting.SubReport)).Select(Function(s) DirectCast(DirectCast(s.ReportSource, Telerik.Reporting.InstanceReportSource).ReportDocument, Telerik.Reporting.Report)).ToList
        ' One row per block: the entity type, name, DNI, address and phones, joined by " | ".
        Dim Fila = Function(b As Telerik.Reporting.Report) String.Join(" | ", {"TIPO_ENTIDAD", "CLIENTE_APEYNOM", "CLIENTE_DNI", "CLIENTE_DOMICILIO", "CLIENTE_TELEFONOS"}.Select(Function(n) CStr(b.ReportParameters(n).Value)))
        Dim Puntos = "......................................"
        ' The holder, the one given guarantor, and a blank guarantor filling up to two; missing
        ' values print as dots, and the blank DNI uses a shorter run.
        Assert.Equal({"Titular | PEREZ, JUAN | 30111222 | MITRE 55 | " & Puntos,
                      "Garante | GOMEZ, LUIS | 20333444 | " & Puntos & " | 376-4222222",
                      "Garante | " & Puntos & " | .............. | " & Puntos & " | " & Puntos}, Bloques.Select(Fila))
        ' The second block's page shows the guarantor's name and DNI under the Garante heading.
        Assert.Contains("<strong>Garante</strong></p><p>Apellido y nombre: GOMEZ, LUIS DNI: 20333444</p>", Pagina(Bloques(1), "HtmlPage2"))
    End Sub

End Class
