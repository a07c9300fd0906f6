' Builds a customer account statement report. CargarDatos stores the date range, customer and
' optional reconciled filter, loads the customer's ledger rows for that range with the processes,
' invoices and receipts tied to them, and offers the company's branches as a parameter. When the
' report binds, MostrarDatos reads the chosen branches, loads instalments and the credit-in-favour
' and deposit ledger rows, and resets the shared running totals. It then fills the crosstabs:
' CargarCrossTab merges the ledger with opening and later balance rows that AgregarSaldo builds.
' Option Compare Text makes the string comparisons done with = in this file case-insensitive.
Option Compare Text
Imports modFunciones
Imports modEntities
Imports Telerik.Reporting
Partial Public Class rptEstCtaGarsania_Resguardo
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Ledger rows for the customer between desde and hasta, loaded by CargarDatos and read again
    ''' by MostrarDatos and CargarCrossTab.
    ''' </summary>
    Private lstLibroDiario As New List(Of libro_diario)
    ''' <summary>
    ''' Filled in MostrarDatos from the accounts of client advance-payment methods; empty until
    ''' then.
    ''' </summary>
    Private lstLibroDiarioCF As New List(Of libro_diario)
    ''' <summary>
    ''' Filled in MostrarDatos only when a deposit service exists; otherwise it stays empty.
    ''' </summary>
    Private lstLibroDiarioSenia As New List(Of libro_diario)
    Private lstProcesos As New List(Of proceso)
    Private lstRecibos As New List(Of recibo)
    Private lstFacturas As New List(Of factura)
    Private lstCuentaCFIds As New List(Of Integer)
    Private lstCuentaSeniaIds As New List(Of Integer)
    Private desde As Date
    Private hasta As Date
    Private conciliado As Boolean?
    Private cliente As cliente
    ''' <summary>
    ''' The three running totals are Shared, so every instance of this report uses the same values.
    ''' MostrarDatos resets all three to 0.
    ''' </summary>
    Private Shared _acumulado As Decimal
    Private Shared _acumuladoCF As Decimal
    Private Shared _acumuladoSenia As Decimal

    ''' <summary>
    ''' Pairs a Boolean key with a display text.
    ''' </summary>
    Private Class Booleano
        Public Property id As Boolean
        Public Property valor As String
        Public Sub New(i As Boolean, val As String)
            id = i
            valor = val
        End Sub
    End Class

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Replaces the shared session instance, which CargarDatos and MostrarDatos read for the
    ''' branch, company, logo, date and connection.
    ''' </summary>
    Public Sub New(clsVarSes As ClsVariablesSesion)
        InitializeComponent()
        ClsVariablesSesion.Instancia = clsVarSes
    End Sub

    ''' <summary>
    ''' Must run before the report binds, because MostrarDatos reads desde, hasta, cliente and
    ''' conciliado from the fields set here.
    ''' </summary>
    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal cliente As cliente,
                           Optional conciliado As Boolean? = Nothing)

        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Me.txtImpresion.Value = "Impresión: " & ClsVariablesSesion.Instancia.fechaHora.ToShortDateString & " " & ClsVariablesSesion.Instancia.fechaHora.ToShortTimeString

        Me.DataSource = cliente
        Me.desde = desde
        Me.hasta = hasta
        Me.cliente = cliente
        Me.conciliado = conciliado
        ' The Nothing passed for conciliado means the reconciled state is not filtered.
        Me.lstLibroDiario = libro_diario.FillEstCtaCliFechaOperacion(cliente.id, desde, hasta, False, False, Nothing, Nothing, conciliado, True)
        ' The branch parameter lists every branch of the company, keyed by id and shown by name,
        ' and preselects the session's branch.
        With Me.ReportParameters("parSucursales")
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "nombre"
            .AvailableValues.DataSource = ClsVariablesSesion.Instancia.Empresa.Sucursales
            .Value = ClsVariablesSesion.Instancia.Sucursal.id
        End With
        ' Each helper below gets the same distinct list of process ids taken from the union of the
        ' three ledger lists.
        lstProcesos = proceso.FillListByProcesoIds(lstLibroDiario.Union(lstLibroDiarioCF).Union(lstLibroDiarioSenia).Select(Function(x) x.proceso_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
        'agrego registros de procesos que fueron facturados:
        lstFacturas = factura.FillListByProcesoIds(lstLibroDiario.Union(lstLibroDiarioCF).Union(lstLibroDiarioSenia).Select(Function(x) x.proceso_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
        ' Adds invoices that reference these processes as cancelled ones, so cancelling documents
        ' also reach the lookup in CargarCrossTab.
        lstFacturas = lstFacturas.Union(factura.FillListByProcesoAnuladoIds(lstLibroDiario.Union(lstLibroDiarioCF).Union(lstLibroDiarioSenia).Select(Function(x) x.proceso_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)).ToList
        ' The two queries can return the same invoice, so rows are grouped by id and the first of
        ' each group is kept.
        lstFacturas = (From f In lstFacturas Group By id = f.id Into Group Select Group.First).ToList
        'agrego registros de procesos que fueron recibidos:
        lstRecibos = recibo.FillListByProcesoIds(lstLibroDiario.Union(lstLibroDiarioCF).Union(lstLibroDiarioSenia).Select(Function(x) x.proceso_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
        lstRecibos = lstRecibos.Union(recibo.FillListByProcesoAnuladoIds(lstLibroDiario.Union(lstLibroDiarioCF).Union(lstLibroDiarioSenia).Select(Function(x) x.proceso_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)).ToList
        ' Same de-duplication by id as for invoices.
        lstRecibos = (From r In lstRecibos Group By id = r.id Into Group Select Group.First).ToList
    End Sub

    ''' <summary>
    ''' Each binding reloads the data and rebuilds every crosstab through MostrarDatos.
    ''' </summary>
    Private Sub rptEstCtaGarsania_ItemDataBinding(sender As Object, e As System.EventArgs) Handles Me.ItemDataBinding
        MostrarDatos()
    End Sub

    Private Sub MostrarDatos()
        ' The branch parameter value is read as an object array, and each element is converted to
        ' an Integer branch id.
        Dim SucursalIds = CType(Me.ReportParameters("parSucursales").Value, Object()).Select(Function(s) CType(s, Integer)).ToList

        'contemplo destildar filtro sucursales, caso 0746
        Dim sucu = ""
        For Each s In ClsEnumerados.Instancia.lst_Sucursal.FindAll(Function(x) SucursalIds.Contains(x.id))
            sucu = sucu & s.nombre & " - "
        Next
        ' Drops the trailing " - " separator, so "Centro - Norte - " becomes "Centro - Norte";
        ' with no branch selected the text stays empty.
        If sucu.Trim.Length > 3 Then
            sucu = sucu.Remove(sucu.Length - 3)
        End If
        Me.txtFechas.Value = "Desde: " & Me.desde.ToShortDateString() & " Hasta: " & Me.hasta.ToShortDateString
        Me.txtFechas.Value &= vbNewLine & sucu

        Dim sucur = ClsEnumerados.Instancia.lst_Sucursal.FindAll(Function(x) SucursalIds.Contains(x.id))

        ' Instalment rows for the chosen branches; CargarCrossTab uses them to mark unpaid cuotas.
        Dim lstCuotas = libro_diario.FillListByCuotasCliente(ClsVariablesSesion.Instancia.getConn, cliente.entidad_id, Nothing, False, "", sucur, conciliado, Nothing, Nothing, 0, False, True)
        Me.ctbMeses.DataSource = lstCuotas
        ' The totals are reset here, before the crosstabs are rebuilt, so each render restarts its
        ' running sums at 0.
        _acumulado = 0
        _acumuladoCF = 0
        _acumuladoSenia = 0
        ' Keeps only payment methods of type ANTICIPO whose applicability text mentions CLIENTE,
        ' and collects their account ids.
        Me.lstCuentaCFIds = ClsEnumerados.Instancia.Formas_Pago.FindAll(Function(x) x.tipo.ToUpper = "ANTICIPO" And x.aplicable.ToUpper.Contains("CLIENTE")).Select(Function(X) X.cuenta_id).ToList
        Me.lstLibroDiarioCF = libro_diario.FillListGenerico(ClsVariablesSesion.Instancia.getConn, Me.lstCuentaCFIds, Nothing, Nothing, cliente.id, 0, Me.conciliado, Nothing, True, False, False, False, Nothing, "", False, False, False, SucursalIds)
        CargarCrossTabTotales(Me.lstLibroDiarioCF, Me.ctbCreditoFavor)
        ' When no service of type SENIA exists, the deposit list and its account ids keep their
        ' previous values.
        Dim SA = ClsEnumerados.Instancia.lstServicio.Find(Function(x) x.vEsTipo("SENIA"))
        If SA IsNot Nothing Then
            Me.lstCuentaSeniaIds = New List(Of Integer)
            Me.lstCuentaSeniaIds.Add(SA.cuenta_id)
            Me.lstLibroDiarioSenia = libro_diario.FillListGenerico(ClsVariablesSesion.Instancia.getConn, Me.lstCuentaSeniaIds, Nothing, Nothing, cliente.id, 0, Me.conciliado, Nothing, True, False, False, False, Nothing, "", False, False, False, SucursalIds)
        End If
        CargarCrossTabTotales(Me.lstLibroDiarioSenia, Me.ctbSenias)
        CargarCrossTab(Me.lstLibroDiario, Me.ctbTodo, SucursalIds, Nothing, lstCuotas)
        ' An empty branch list keeps every ledger row; the credit and deposit rows were already
        ' filtered by branch when loaded.
        Dim lstTotal = Me.lstLibroDiario.Where(Function(x) SucursalIds.Count = 0 OrElse SucursalIds.Contains(x.sucursal_id)).Union(lstLibroDiarioCF).Union(lstLibroDiarioSenia).ToList
        CargarCrossTabTotales(lstTotal, Me.ctbTotal)

        ' Switches to landscape when any of these crosstabs has more than one column group.
        If Me.ctbEstadoCuenta.ColumnGroups.Count > 1 Or Me.ctbCreditoFavor.ColumnGroups.Count > 1 Or Me.ctbSenias.ColumnGroups.Count > 1 Then
            Me.Report.PageSettings.Landscape = True
        End If

        ' DataSource is late-bound here, so count is resolved at run time on the list assigned
        ' earlier.
        If Me.ctbEstadoCuenta.DataSource.count = 0 Then
            Me.ctbEstadoCuenta.Visible = False
            Me.txtTitCtaCte.Visible = False
        End If
        Me.ctbSenias.Visible = Me.ctbSenias.DataSource.count > 0
        Me.ctbCreditoFavor.Visible = Me.ctbCreditoFavor.DataSource.count > 0
    End Sub

    ''' <summary>
    ''' Projects each row to amounts, branch, base currency and the range. Pago_Anticipado is true
    ''' only for a row with proceso_id 0 whose vencimiento is after hasta. AgregarSaldo dates its
    ''' later-balance rows hasta + 1, so those rows match.
    ''' </summary>
    Private Sub CargarCrossTabTotales(ByVal lstLD As List(Of libro_diario), ByRef ctb As Crosstab)
        ctb.DataSource = (From ld In lstLD Select debe = ld.debe, haber = ld.haber, vDebePeso = ld.vDebePeso, vHaberPeso = ld.vHaberPeso, sucursal_id = ld.sucursal_id _
                         , desde = desde, hasta = hasta, moneda = ld.Moneda.v_Base_o_Moneda.id, moneda_nombre = ld.Moneda.v_Base_o_Moneda.nombre, Pago_Anticipado = CBool(ld.proceso_id = 0 And ld.vencimiento.Date() > hasta.Date) _
                         , TotalCta = True).ToList
    End Sub
    Private Sub CargarCrossTab(ByVal lstLD As List(Of libro_diario), ByRef ctb As Crosstab, ByVal lstSucIds As List(Of Integer), Optional ByVal lstCuentaIds As List(Of Integer) = Nothing, Optional ByVal lstDeuda As List(Of libro_diario) = Nothing)
        lstLD = lstLibroDiario
        If lstDeuda Is Nothing Then lstDeuda = New List(Of libro_diario)
        ' Clears rows with proceso_id 0 before AgregarSaldo adds new balance rows, so repeated
        ' bindings do not pile up balance rows.
        lstLD.RemoveAll(Function(x) x.proceso_id = 0)
        ' Opening balance: movements with no lower date bound up to the day before desde.
        Dim lstSaldoAnt = libro_diario.FillEstCtaCliFechaOperacion(cliente.id, Nothing, desde.AddDays(-1), True, True, lstSucIds, lstCuentaIds, conciliado, True)
        AgregarSaldo(lstLD, lstSaldoAnt, False)
        ' Later balance: movements from the day after hasta with no upper date bound.
        Dim lstSaldoPOST = libro_diario.FillEstCtaCliFechaOperacion(cliente.id, hasta.AddDays(1), Nothing, True, True, lstSucIds, lstCuentaIds, conciliado, True)
        AgregarSaldo(lstLD, lstSaldoPOST, True)
        ' Marks the rows as summarised only when there are ledger rows and at least one movement
        ' after hasta.
        Dim resumido As Boolean = lstLD.Count > 0 And lstSaldoPOST.Count > 0

        ' This is an inner join on processes, so a row survives only if its proceso_id is in
        ' lstProcesos. For the balance rows with proceso_id 0, AgregarSaldo adds a proceso when
        ' none has id 0. An invoice or receipt matches when it belongs to the process or cancels
        ' it; when none matches, an empty one is used, and its id fails the id > 0 tests. The
        ' row's detail is taken from the first of these that applies: the balance label, then the
        ' invoice number, then the receipt number, then the process category and comprobante. In
        ' the balance label the date is capped at hasta, so a later-balance row dated hasta + 1
        ' reads "Saldo al" hasta.
        Dim lstTodo = (From ld In lstLibroDiario Where lstSucIds.Count = 0 OrElse lstSucIds.Contains(ld.sucursal_id)
                      Join p In lstProcesos On ld.proceso_id Equals p.id
                      Let fac = lstFacturas.Find(Function(x) x.proceso_id = ld.proceso_id Or x.anulado = ld.proceso_id), rec = lstRecibos.Find(Function(x) x.proceso_id = ld.proceso_id Or x.anulado = ld.proceso_id)
                      Select ld, p, f = If(fac Is Nothing, New factura, fac), r = If(rec Is Nothing, New recibo, rec) _
                      , esMarcado = CBool(rec Is Nothing And lstDeuda.Exists(Function(x) x.comprobante = ld.comprobante And x.cuota = ld.cuota And x.cuenta_id = ld.cuenta_id And x.sucursal_id = ld.sucursal_id))
                      Select ld.id, ld.proceso_id, ld.debe, ld.haber, ld.vDebePeso, ld.vHaberPeso, moneda = ld.Moneda.v_Base_o_Moneda.id, moneda_nombre = ld.Moneda.v_Base_o_Moneda.nombre _
                      , ld.vencimiento, ld.cuota, ld.cuotas, ld.cuota_cuotas _
                      , ld.comprobante, ld.sucursal_id _
                      , detalle = If(ld.proceso_id = 0, "Saldo al " & If(ld.vencimiento.Date() > hasta.Date, hasta, ld.vencimiento).ToShortDateString _
                                    , If(f.id > 0, f.v_PrefijoTipoNro, If(r.id > 0, r.v_PrefijoTipoNro, p.v_CategoriaNombre & " " & ld.comprobante))) _
                      , fecha = If(ld.proceso_id = 0, ld.vencimiento, If(f.id > 0, f.fecha, If(r.id > 0, r.fechahora, p.fechahora))) _
                      , anulado = If(f.anulado > 0 Or r.anulado > 0, "A", "") _
                      , Desde = desde, Hasta = hasta, ld.Cuenta_Descripcion, Marcado = esMarcado, Vencido = CBool(esMarcado And ld.vencimiento < ClsMain.FechaHoy), Pago_Anticipado = CBool(ld.proceso_id = 0 And ld.vencimiento.Date() > hasta.Date) _
                      , esResumido = resumido, TablaName = "CTA CTE").ToList
        ' These projections use the same property names, order and types as the query above, so
        ' they share its anonymous type and AddRange accepts them.
        lstTodo.AddRange((From ld In lstLibroDiarioCF
                         Select ld.id, ld.proceso_id, ld.debe, ld.haber, ld.vDebePeso, ld.vHaberPeso, moneda = ld.Moneda.v_Base_o_Moneda.id, moneda_nombre = ld.Moneda.v_Base_o_Moneda.nombre _
                          , ld.vencimiento, ld.cuota, ld.cuotas, ld.cuota_cuotas _
                          , ld.comprobante, ld.sucursal_id _
                          , detalle = "CREDITO A FAVOR", fecha = ld.vencimiento _
                          , anulado = "" _
                          , Desde = desde, Hasta = hasta, ld.Cuenta_Descripcion, Marcado = False, Vencido = False, Pago_Anticipado = False _
                          , esResumido = False, TablaName = "CREDITO A FAVOR").ToList)
        lstTodo.AddRange((From ld In lstLibroDiarioSenia
                         Select ld.id, ld.proceso_id, ld.debe, ld.haber, ld.vDebePeso, ld.vHaberPeso, moneda = ld.Moneda.v_Base_o_Moneda.id, moneda_nombre = ld.Moneda.v_Base_o_Moneda.nombre _
                          , ld.vencimiento, ld.cuota, ld.cuotas, ld.cuota_cuotas _
                          , ld.comprobante, ld.sucursal_id _
                          , detalle = "SEÑAS", fecha = ld.vencimiento _
                          , anulado = "" _
                          , Desde = desde, Hasta = hasta, ld.Cuenta_Descripcion, Marcado = False, Vencido = False, Pago_Anticipado = False _
                          , esResumido = False, TablaName = "SENIA").ToList)
        ctb.DataSource = lstTodo
    End Sub

    Private Sub AgregarSaldo(ByVal lstLD As List(Of libro_diario), ByVal lstSaldo As List(Of libro_diario), ByVal posterior As Boolean)
        ' Makes sure a proceso with id 0 exists so the balance rows pass the process join in
        ' CargarCrossTab.
        If Not lstProcesos.Exists(Function(x) x.id = 0) Then
            lstProcesos.Add(New proceso)
        End If
        ' This adds one saldo row per base currency, and its branch is taken from the group's
        ' first row. A positive sum goes to debe. A zero or negative sum goes to haber as a
        ' positive amount, so a sum of -150 gives haber 150 and debe 0.
        For Each s In (From la In lstSaldo Group By al = la.Moneda.v_Base_o_Moneda.id Into g = Group).ToList
            Dim ldSaldo As New libro_diario
            With ldSaldo
                .id = 0
                .proceso_id = 0
                .sucursal_id = s.g.First.sucursal_id
                .moneda_id = s.g.First.Moneda.v_Base_o_Moneda.id
                Dim sumImporte = s.g.Sum(Function(x) x.v_Importe)
                If sumImporte > 0 Then
                    .debe = sumImporte
                    .haber = 0.0
                Else
                    .haber = -sumImporte
                    .debe = 0.0
                End If
                ' Later balances are dated the day after hasta and opening balances the day before
                ' desde; CargarCrossTab and CargarCrossTabTotales rely on these dates to label
                ' rows and flag Pago_Anticipado.
                If posterior Then
                    .vencimiento = hasta.Date.AddDays(+1)
                    .comprobante = " Posterior"
                Else
                    .vencimiento = desde.Date.AddDays(-1)
                    .comprobante = " Saldo Anterior"
                End If
            End With
            lstLD.Add(ldSaldo)
        Next
    End Sub

    ''' <summary>
    ''' Adds saldo to the shared total and returns the new sum, so calls with 100 and then -30
    ''' return 100 and then 70 until MostrarDatos resets the total.
    ''' </summary>
    Public Overloads Shared Function getSaldoAcumulado(ByVal saldo As Double) As Decimal
        _acumulado += saldo
        Return _acumulado
    End Function

    ''' <summary>
    ''' This total is not reset here; MostrarDatos resets it to 0 before each render.
    ''' </summary>
    Public Overloads Shared Function getSaldoAcumuladoCF(ByVal saldo As Double) As Decimal
        _acumuladoCF += saldo
        Return _acumuladoCF
    End Function
    ''' <summary>
    ''' This total is not reset here; MostrarDatos resets it to 0 before each render.
    ''' </summary>
    Public Overloads Shared Function getSaldoAcumuladoSenia(ByVal saldo As Double) As Decimal
        _acumuladoSenia += saldo
        Return _acumuladoSenia
    End Function
End Class
