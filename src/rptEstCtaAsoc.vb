' Builds a customer's account-statement report for a date range. CargarDatos loads the customer's
' ledger entries and, using their process ids, fetches the processes, invoices, receipts and
' economic-aid records, active or annulled, then binds a joined row list to ctbEstadoCuenta. An
' opening balance is computed into ldSaldo from earlier entries. The shared running totals
' _acumulado and _acumMes are reset on load and on each ItemDataBinding, and updated through the
' public shared functions; being Shared, they are common to every instance of this report.
Imports modEntities
Imports modFunciones.FuncUtiles

Partial Public Class rptEstCtaAsoc
    Inherits Telerik.Reporting.Report

    Dim lstLibroDiario As New List(Of libro_diario)
    Dim lstProcesos As New List(Of proceso)
    Dim lstRecibos As New List(Of recibo)
    Dim lstAyudas As New List(Of ayuda_economica)
    ''' <summary>
    ''' Opening-balance entry; its v_Importe seeds the running total.
    ''' </summary>
    Dim ldSaldo As New libro_diario
    Private _bandera As Boolean
    Private Shared _acumulado As Decimal
    Private Shared _acumMes As Decimal

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

    End Sub

    Public Sub New(ByVal clsVarSes As ClsVariablesSesion)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Later calls read the branch, print time and connection from this shared session
        ' instance.
        ClsVariablesSesion.Instancia = clsVarSes

    End Sub

    Public Sub CargarDatos(ByVal desde As DateTime, ByVal hasta As DateTime, ByVal cliente As cliente)

        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString

        picLogoEmpresa.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        With ClsVariablesSesion.Instancia.FechaHora
            txtImpresion.Value = "Impresión: " + .ToShortDateString + " " + .ToShortTimeString
        End With

        Me.DataSource = cliente

        ' The distinct process ids of these entries drive every lookup below.
        lstLibroDiario = libro_diario.FillEstCtaCliFechaOperacion(cliente.id, desde, hasta, False, True, Nothing, Nothing, Nothing, True)
        Dim procesoIds = (From x In lstLibroDiario
                          Select x.proceso_id).Distinct.ToList

        Dim lstProcesos = proceso.FillListByProcesoIds(procesoIds, ClsVariablesSesion.Instancia.getConn)

        Dim lstFacturas As List(Of factura)
        Dim lstFacturasAnuladas As List(Of factura)

        lstFacturas = factura.FillListByProcesoIds(procesoIds, ClsVariablesSesion.Instancia.getConn)
        lstFacturasAnuladas = factura.FillListByProcesoAnuladoIds(procesoIds, ClsVariablesSesion.Instancia.getConn)

        ' Grouping by id keeps the first record per id, so a document that is in both lists
        ' appears once.
        lstFacturas = (From f In lstFacturas.Union(lstFacturasAnuladas)
                       Group By Key2 = f.id
                       Into Group Select Group.First).ToList

        Dim lstRecibos = recibo.FillListByProcesoIds(procesoIds, ClsVariablesSesion.Instancia.getConn)
        Dim lstRecibosAnulados As List(Of recibo)

        lstRecibosAnulados = recibo.FillListByProcesoAnuladoIds(procesoIds, ClsVariablesSesion.Instancia.getConn)

        lstRecibos = (From f In lstRecibos.Union(lstRecibosAnulados)
                       Group By Key2 = f.id
                       Into Group Select Group.First).ToList

        Dim lstAyudas = ayuda_economica.FillListByProcesoIds(procesoIds, ClsVariablesSesion.Instancia.getConn)
        Dim lstAyudasAnuladas = ayuda_economica.FillListByProcesoAnulaIds(procesoIds, ClsVariablesSesion.Instancia.getConn)

        lstAyudas = (From a In lstAyudas.Union(lstAyudasAnuladas)
                       Group By Key2 = a.id
                       Into Group Select Group.First).ToList

        _acumulado = 0D
        _acumMes = 0D

        ' Entries up to the day before the start date, used only for the opening balance.
        Dim Saldo_Anterior = libro_diario.FillEstCtaCliFechaOperacion(cliente.id, Nothing, desde.AddDays(-1), True, True, Nothing, Nothing, Nothing, True)

        With ldSaldo
            .id = 0
            .proceso_id = 0
            .vencimiento = desde.Date

            ' Debit 500 and credit 200 give 300, stored as debe; a net of -120 is stored as haber
            ' 120; zero goes to haber.
            Dim total = Saldo_Anterior.Sum(Function(x) x.debe - x.haber)
            If total > 0 Then
                .debe = total
            Else
                .haber = total * -1
            End If
            .comprobante = " Saldo Anterior"

            ' Adds a blank proceso to the join list, so an entry whose proceso_id equals that
            ' object's id still joins.
            lstProcesos.Add(New proceso())
        End With
        _acumulado = ldSaldo.v_Importe
        _bandera = True

        ' The inner join drops entries with no matching proceso. Find matches a document by its
        ' own process or its annulling process, and takes the first match. The label prefers the
        ' opening-balance text, then invoice, receipt, aid, and otherwise the category name with
        ' the ledger text. Any annulled match marks the row "A".
        ctbEstadoCuenta.DataSource = (From ld In lstLibroDiario
                                      Join p In lstProcesos On ld.proceso_id Equals p.id
                                      Select ld, p,
                                             f = lstFacturas.Find(Function(x) x.proceso_id = ld.proceso_id Or x.anulado = ld.proceso_id),
                                             r = lstRecibos.Find(Function(x) x.proceso_id = ld.proceso_id Or x.anulado = ld.proceso_id),
                                             a = lstAyudas.Find(Function(x) x.proceso_id = ld.proceso_id Or x.proceso_anula_id = ld.proceso_id)
                                      Select ld, p,
                                             f = If(f Is Nothing, New factura, f),
                                             r = If(r Is Nothing, New recibo, r),
                                             a = If(a Is Nothing, New ayuda_economica, a)
                                      Select New With
                                      {
                                          ld.id,
                                          ld.proceso_id,
                                          ld.debe,
                                          ld.haber,
                                          .vencimiento = ld.vencimiento,
                                          ld.cuota,
                                          ld.cuota_cuotas,
                                          .comprobante = If(ld.proceso_id = 0, "Saldo al " & desde.ToShortDateString, If(f.id > 0, f.v_PrefijoTipoNro, If(r.id > 0, r.v_PrefijoTipoNro, If(a.id > 0, a.fecha & " " & a.v_PrefijoNro, p.v_CategoriaNombre & " " & ld.comprobante)))),
                                          .anulado = If(f.anulado > 0 Or r.anulado > 0 Or a.proceso_anula_id > 0, "A", "")
                                      }).ToList

        txtTotal.Value = "SALDO al " & hasta.ToShortDateString
    End Sub

    ''' <summary>
    ''' _bandera is set by CargarDatos, so each binding restarts the running total at the opening
    ''' balance and clears the month total.
    ''' </summary>
    Private Sub rptEstCtaGarsania_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        If Me._bandera Then
            _acumulado = ldSaldo.v_Importe
        End If

        _acumMes = 0
    End Sub

    ''' <summary>
    ''' Adds saldo to the running total and returns it. From 100, calls with 50 and then -30 return
    ''' 150 and then 120.
    ''' </summary>
    Public Shared Function getSaldoAcumulado(ByVal saldo As Double) As Decimal
        _acumulado = Convert.ToDouble(_acumulado) + saldo
        Return _acumulado
    End Function

    Public Shared Function getSaldoMes() As Decimal

        Return _acumMes
    End Function

    ''' <summary>
    ''' Copies the current running total into the month total and returns it.
    ''' </summary>
    Public Shared Function setSaldoMes() As Decimal
        _acumMes = _acumulado
        Return _acumMes
    End Function

End Class
