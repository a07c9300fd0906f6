Imports System.Reflection
Imports System.Windows.Forms
Imports modEntities
Imports modReportes

''' <summary>The reports of FrmReportes.Contabilidad through the form as the start opens it, on rows in MariaDB.</summary>
Public Class FrmReportesContabilidadTests

    ''' <summary>
    ''' Every query in these tests goes through the session's shared connection, so the tests depend
    ''' on the session started in Datos.
    ''' </summary>
    Private Shared ReadOnly Property Conn As MySql.Data.MySqlClient.MySqlConnection
        Get
            Return ClsVariablesSesion.Instancia.getConn
        End Get
    End Property

    Private Shared Sub Sql(ByVal Texto As String, ByVal ParamArray Valores() As Object)
        Mapeo.Ejecutar(Conn, Texto, Valores)
    End Sub

    ''' <summary>
    ''' Accounts 9800 (CAJA) and 9801 (VENTAS) of client 9800; a sale of 100 on 2024-03-10 (operation 9800)
    ''' after 50 on 2024-02-01 (9801).
    ''' </summary>
    Private Shared Sub Datos()
        ' The session is started before any SQL runs, because the Conn property reads its
        ' connection from it.
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        ' The journal lines in libro_diario are deleted before the proceso, cuenta and entidad
        ' rows they point to, so each test starts with only its own rows in the 9800–9899 range.
        For Each T In {"libro_diario", "proceso", "cuenta", "entidad", "cliente", "impuesto", "factura", "factura_linea", "recibo", "recibo_linea", "pago", "forma_pago", "pto_vta"}
            ' cliente has no id column of its own, so its rows are matched on entidad_id; every
            ' other table is matched on id BETWEEN 9800 AND 9899.
            Sql("DELETE FROM " & T & If(T = "cliente", " WHERE entidad_id", " WHERE id") & " BETWEEN 9800 AND 9899")
        Next
        ' INSERT IGNORE leaves currency 1 alone if it already exists, so running the tests again
        ' does not fail on a duplicate key.
        Sql("INSERT IGNORE INTO moneda (id, nombre) VALUES (1, 'PESOS')")
        Sql("INSERT INTO entidad (id, apellido, nombre) VALUES (9800, 'PEREZ', 'ANA')")
        Sql("INSERT INTO cliente (entidad_id) VALUES (9800)")
        Sql("INSERT INTO cuenta (id, descripcion) VALUES (9800, 'CAJA'), (9801, 'VENTAS'), (9810, 'IVA CREDITO'), (9830, 'DEUDORES')")
        ' Operation 9801 is dated February, before any March period, so its lines count only
        ' toward the balance carried in.
        Sql("INSERT INTO proceso (id, fechahora, fecha_operacion, observacion) VALUES (9800, '2024-03-10', '2024-03-10', 'VENTA CONTADO'), (9801, '2024-02-01', '2024-02-01', '')")
        ' March sale: CAJA is debited 100 and VENTAS credited 100, both under operation 9800.
        Linea(9800, 9800, 9800, 100, 0)
        Linea(9801, 9800, 9801, 0, 100)
        ' The February line adds 50 to CAJA, which becomes the balance carried in.
        Linea(9802, 9801, 9800, 50, 0)
        ' A new ClsEnumerados is set only after the test rows exist.
        ClsEnumerados.Instancia = New ClsEnumerados
    End Sub

    Private Shared Sub Linea(ByVal id As Integer, ByVal proceso_id As Integer, ByVal cuenta_id As Integer, ByVal debe As Decimal, ByVal haber As Decimal,
                             Optional ByVal vencimiento As String = "2024-03-10", Optional ByVal cuota As Integer = 1, Optional ByVal comprobante As String = "")
        ' Entity 9800, branch 1 and cuotas = 3 are fixed for every line; only the columns passed
        ' as parameters vary.
        Sql("INSERT INTO libro_diario (id, proceso_id, cuenta_id, entidad_id, sucursal_id, debe, haber, vencimiento, cuota, cuotas, comprobante) VALUES (@p0, @p1, @p2, 9800, 1, @p3, @p4, @p5, @p6, 3, @p7)",
            id, proceso_id, cuenta_id, debe, haber, vencimiento, cuota, comprobante)
    End Sub

    Private Shared Function Abrir(ByVal Nombre As String, Optional ByVal Desde As Date = #2024-03-01#) As FrmReportes
        ' The period always ends on 2024-03-31; Desde defaults to March 1.
        Return Formulario.Abrir(Nombre, Desde, #2024-03-31#)
    End Function

    ''' <summary>Checks the account in DlgLstCuenta's tree and accepts it.</summary>
    Private Shared Function ElegirCuenta(ByVal F As Form, ByVal Id As Integer) As Boolean
        ' For any other form the callback does nothing and returns False.
        If TypeOf F IsNot DlgLstCuenta Then Return False
        Dim Arbol = CType(Control(F, "tvCuentas"), TreeView)
        Dim Nodos = Arbol.Nodes.Cast(Of TreeNode).ToList
        ' Single searches only the root nodes and throws if the account is missing or appears
        ' twice.
        Nodos.Single(Function(n) CType(n.Tag, cuenta).id = Id).Checked = True
        CType(Control(F, "btnAceptar"), Button).PerformClick()
        Return True
    End Function

    <Fact>
    Public Sub LibroMayor_MovimientosDeLaCuentaElegidaConSaldoArrastrado()
        ' Datos runs inside the loop, so each report variant reads freshly reset rows.
        For Each Nombre In {"LibroMayor", "LibroMayorOPInt"}
            Datos()
            Dim Frm = Abrir(Nombre, #2024-03-10#)
            Pulsar(Frm, "btnSeleccionarCuentas", Function(F) ElegirCuenta(F, 9800))
            Assert.Empty(Pulsar(Frm))
            Dim Fila = CType(Reporte(Frm).DataSource, IList).Cast(Of Object).Single
            ' With Desde = 2024-03-10, the February debit of 50 is the carried balance, and the
            ' March debit of 100 brings it to 150.
            Assert.Equal(50D, CDec(Fila.SaldoAnte))
            Assert.Equal(150D, CDec(Fila.saldo))
            Assert.Equal("PEREZ, ANA", Fila.vEntidadAyN)
            ' LibroMayorOPInt adds "Op:9800 " before the empty voucher; both variants keep the
            ' space before the observation.
            Assert.Equal(If(Nombre = "LibroMayor", "", "Op:9800 ") & " VENTA CONTADO", Fila.v_observacion)
            Frm.Close()
        Next
    End Sub

    ' An operation with no document of its own, under a parent operation without expenses, shows its own voucher.
    <Fact>
    Public Sub LibroMayor_OperacionHijaSinGastosMuestraSuComprobante()
        Datos()
        ' Operation 9800 becomes a child of 9801, which has no voucher of its own, and gets the
        ' voucher 'AJ 0001-00000007'.
        Sql("UPDATE proceso SET proceso_id = 9801, comprobante = 'AJ 0001-00000007' WHERE id = 9800")
        Dim Frm = Abrir("LibroMayorOPInt", #2024-03-10#)
        Pulsar(Frm, "btnSeleccionarCuentas", Function(F) ElegirCuenta(F, 9800))
        Assert.Empty(Pulsar(Frm))
        Assert.Equal("Op:9800 AJ 0001-00000007 VENTA CONTADO", CType(Reporte(Frm).DataSource, IList).Cast(Of Object).Single.v_observacion)
        Frm.Close()
    End Sub

    <Fact>
    Public Sub LibroMayor_SinCuentasElegidasSenalaElBotonYNoArmaReporte()
        Datos()
        Dim Frm = Abrir("LibroMayor")
        Pulsar(Frm)
        Assert.Null(Reporte(Frm))
        ' errorProviderCuentas is a private instance field, so it is read through reflection.
        Dim Errores = CType(GetType(FrmReportes).GetField("errorProviderCuentas", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Frm), ErrorProvider)
        Assert.Equal("Debe seleccionar al menos una cuenta", Errores.GetError(Control(Frm, "btnSeleccionarCuentas")))
        Frm.Close()
    End Sub

    <Fact>
    Public Sub BalanceSumasYSaldos_CancelarLasCuentasListaTodasConSaldoAnterior()
        Datos()
        Dim Frm = Abrir("BalanceSumasYSaldos", #2024-03-10#)
        ' The callback closes the account dialog without accepting. The report is still built, and
        ' it covers every account.
        Pulsar(Frm, , Function(F)
                           If TypeOf F IsNot DlgLstCuenta Then Return False
                           F.Close()
                           Return True
                       End Function)
        Dim Filas = CType(Reporte(Frm).DataSource, List(Of oLibroDiario))
        Dim Caja = Filas.Single(Function(f) f.cuenta_id = 9800)
        ' In the CAJA row, debe is 100 from March, SaldoAnte is 50 from February, and saldo is 50
        ' + 100 = 150.
        Assert.Equal({100D, 50D, 150D}, {Caja.debe, Caja.SaldoAnte, Caja.saldo})
        ' VENTAS has only a credit of 100, so its balance is 0 − 100 = −100.
        Assert.Equal(-100D, Filas.Single(Function(f) f.cuenta_id = 9801).saldo)
        Frm.Close()
    End Sub

    <Fact>
    Public Sub OperacionInterna_AsientosDeLaOperacion()
        Datos()
        Dim Frm = Abrir("OperacionInterna")
        Control(Frm, "txtNumero1").Text = "9800"
        Pulsar(Frm)
        ' Each row prints Debe − Haber: 100 − 0 for CAJA and 0 − 100 for VENTAS.
        Assert.Equal({"CAJA 100", "VENTAS -100"}, Filas(Frm).Cast(Of Object).Select(Function(f) f.Cuenta & " " & CDec(f.Debe - f.Haber).ToString("0")).ToArray)
        Control(Frm, "txtNumero1").Text = "x"
        Assert.Equal({"El numero no es valido"}, Pulsar(Frm))
        ' An all-digit value above Int32's 2147483647 is refused with the same message as
        ' non-numeric text.
        Control(Frm, "txtNumero1").Text = "20123456789"
        Assert.Equal({"El numero no es valido"}, Pulsar(Frm))
        Frm.Close()
    End Sub

    <Fact>
    Public Sub LibrosIvaCompra_CreditoDeIvaYSuNeto()
        Datos()
        ' IVA is a CREDITO tax of 21 posted to account 9810; the invoice's journal line credits 42
        ' to it.
        Sql("INSERT INTO impuesto (id, nombre, tipo, valor, cuenta_id) VALUES (9810, 'IVA', 'CREDITO', 21, 9810)")
        Sql("INSERT INTO proceso (id, fechahora, fecha_operacion) VALUES (9810, '2024-03-12', '2024-03-12')")
        Linea(9810, 9810, 9810, 0, 42, "2024-03-12")
        Sql("INSERT INTO factura (id, proceso_id, entidad_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura) VALUES (9810, 9810, 9800, 1, '2024-03-12', 'COMPRA', 'A', '0001-00000007')")
        Dim Frm = Abrir("LibroIvaCompra")
        Pulsar(Frm)
        Dim Fila = Filas(Frm).Cast(Of Object).Single
        Assert.Equal({"FCC A 0001-00000007", "PEREZ, ANA", "42"}, {Fila.Comprobante, Fila.Proveedor, CDec(Fila.Iva).ToString("0")})
        Frm.Close()
        Frm = Abrir("LibroIvaCompraNetos")
        Pulsar(Frm)
        Fila = Filas(Frm).Cast(Of Object).Single
        ' The net is the tax divided by the rate: 42 / 0.21 = 200.
        Assert.Equal({"IVA", "42", "200"}, {Fila.Impuesto, CDec(Fila.Iva).ToString("0"), CDec(Fila.Neto).ToString("0")})
        Frm.Close()
    End Sub

    <Fact>
    Public Sub InformeContador_ComprobantesYCobranzasDelPeriodo()
        Datos()
        ' Invoice 9821 is dated April, outside the March period, so only invoice 9820 gives a
        ' Comprobante row.
        Sql("INSERT INTO factura (id, entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado) VALUES (9820, 9800, 1, 1, '2024-03-15', 'VENTA', 'B', '0001-00000020', 1), (9821, 9800, 1, 1, '2024-04-15', 'VENTA', 'B', '0001-00000021', 1)")
        Sql("INSERT INTO factura_linea (id, factura_id, cantidad, precio) VALUES (9820, 9820, 2, 50)")
        Sql("INSERT INTO recibo (id, nro_recibo, cliente_id, sucursal_id, fechahora, conciliado, anulado) VALUES (9820, 77, 9800, 1, '2024-03-16', 1, 0)")
        ' The receipt line applies 60 of the 100 invoice (2 × 50) to it, and the Cobranza row
        ' shows that 60.
        Sql("INSERT INTO recibo_linea (id, recibo_id, factura_id, importe) VALUES (9820, 9820, 9820, 60)")
        Dim Frm = Abrir("InformeContadorZentanix")
        Pulsar(Frm)
        Assert.Equal({"Comprobante PEREZ, ANA", "Cobranza PEREZ, ANA 60"},
                     Filas(Frm).Cast(Of Object).Select(Function(f) f.Tipo & " " & f.Cliente & If(f.Tipo = "Cobranza", " " & CDec(f.Importe).ToString("0"), "")).ToArray)
        Frm.Close()
    End Sub

    <Fact>
    Public Sub ListadoRecibos_UnaFilaPorPagoPorFechaDeReciboYDeFactura()
        Datos()
        Sql("INSERT INTO forma_pago (id, nombre, tipo, cuenta_id) VALUES (9840, 'EFECTIVO', 'EFECTIVO', 9800)")
        ' The invoice is dated February and the receipt March 16. Filtered by receipt date the
        ' payment is in March; filtered by invoice date nothing falls in March.
        Sql("INSERT INTO factura (id, entidad_id, usuario_id, sucursal_id, fecha, tipo_factura, tipo, nro_factura, conciliado) VALUES (9840, 9800, 1, 1, '2024-02-15', 'VENTA', 'B', '0001-00000040', 1)")
        Sql("INSERT INTO recibo (id, nro_recibo, cliente_id, sucursal_id, usuario_id, fechahora, conciliado, anulado) VALUES (9840, 88, 9800, 1, 1, '2024-03-16', 1, 0)")
        Sql("INSERT INTO recibo_linea (id, recibo_id, factura_id, importe) VALUES (9840, 9840, 9840, 60)")
        Sql("INSERT INTO pago (id, recibo_id, forma_pago_id, importe) VALUES (9840, 9840, 9840, 60)")
        Dim Frm = Abrir("ListadoRecibosFechaRecibo")
        Pulsar(Frm)
        Dim Fila = Filas(Frm, "ctbRecibos").Cast(Of Object).Single
        Assert.Equal({"88", "0001-00000040", "60", "EFECTIVO"}, {CStr(Fila.Num), Fila.nro_factura, CDec(Fila.importe).ToString("0"), Fila.forma_pago})
        Frm.Close()
        Frm = Abrir("ListadoRecibosFechaFact")
        Assert.Equal({"No se han encontrado movimientos en este período de tiempo"}, Pulsar(Frm))
        Frm.Close()
    End Sub

    <Fact>
    Public Sub ClientesAFIP_DeudaEnCuentaCorrienteDelPuntoDeVentaElegido()
        Datos()
        Sql("INSERT INTO pto_vta (id, sucursal_id, nro, conciliado) VALUES (9830, 1, 5, 1)")
        Sql("INSERT INTO forma_pago (id, nombre, tipo, cuenta_id) VALUES (9830, 'CUENTA CORRIENTE', 'CTA CTE', 9830)")
        Sql("INSERT INTO proceso (id, fechahora, fecha_operacion) VALUES (9830, '2024-03-05', '2024-03-05')")
        Sql("INSERT INTO factura (id, proceso_id, entidad_id, usuario_id, sucursal_id, pto_vta_id, fecha, tipo_factura, tipo, nro_factura) VALUES (9830, 9830, 9800, 1, 1, 9830, '2024-03-05', 'VENTA', 'B', '0005-00000030')")
        For Cuota = 1 To 3
            ' Three installments of 100 fall due on 2024-04-05, 2024-05-05 and 2024-06-05, for a
            ' total debt of 300.
            Linea(9829 + Cuota, 9830, 9830, 100, 0, "2024-0" & (3 + Cuota) & "-05", Cuota, "FC B 30")
        Next
        Sql("INSERT INTO localidad (id, nombre) VALUES (9830, 'ORAN'); UPDATE entidad SET localidad_id = 9830 WHERE id = 9800")
        Dim Frm = Abrir("clientesAFIP")
        ' While no point of sale is checked, Aceptar only shows the combined dates-or-points
        ' message.
        Assert.Equal({"La fecha 'Desde' debe ser anterior a la fecha 'Hasta' o NO tiene Puntos de Venta seleccionados para filtrar."}, Pulsar(Frm))
        Dim Puntos = CType(Control(Frm, "clbPuntosVenta"), CheckedListBox)
        ' The item's index is found by id, because SetItemChecked takes a position rather than an
        ' item.
        Puntos.SetItemChecked(Puntos.Items.Cast(Of pto_vta).ToList.FindIndex(Function(p) p.id = 9830), True)
        Pulsar(Frm)
        Dim Fila = Filas(Frm, "Crosstab1").Cast(Of Object).Single
        Assert.Equal({"PEREZ, ANA", "0005-00000030", "300", "90", "CUENTA CORRIENTE", "ADMINISTRADOR", "ORAN", "01/01/1900"}, {Fila.cliente, Fila.Nro_Factura, CDec(Fila.total_deuda).ToString("0"), CDec(Fila.interes).ToString("0"), Fila.convenio, Fila.vendedor, Fila.localidad, CDate(Fila.fechaVencimiento).ToString("dd/MM/yyyy")})
        Frm.Close()
        ' Another module may load it without a list of points of sale: the debts of every point of sale.
        Dim Rpt As New rptClienteAFIP(ClsVariablesSesion.Instancia)
        ' Loaded directly, with no point-of-sale list, the report still finds the client's debt of
        ' 300.
        Rpt.CargarDatos(#2024-03-01#, #2024-03-31#, 21)
        ' Zip pairs each client with the total at the same position in the crosstab's data.
        Assert.Equal({"PEREZ, ANA 300"}, Campo(Rpt, "Crosstab1", "cliente").Zip(Campo(Rpt, "Crosstab1", "total_deuda"), Function(c, t) c & " " & CDec(t).ToString("0")))
    End Sub

End Class
