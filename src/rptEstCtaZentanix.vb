' Builds a customer account-statement report from ledger rows. CargarDatos stores the customer,
' the date range and the reconciliation filter, loads the current-account entries with their
' processes, invoices and receipts, and sets up the branch parameter. When the report binds,
' MostrarDatos reads the chosen branches, fills the pending-instalment table and loads
' advance-payment and deposit entries, then CargarCrossTab merges all of it into one flat list for
' the main table. AgregarSaldo adds synthetic balance rows, and the shared running-total functions
' build up balances until MostrarDatos resets them. CargarDatos must run before binding, because
' the binding step uses the fields it sets.
Option Compare Text

Imports modEntities
Imports modEntities.ClsMain
Imports modEntities.ClsEnumerados
Imports modEntities.ClsMain.ClsExtensiones
Imports MySql.Data.MySqlClient
Imports modEntities.ClsReportes
Imports modEntities.ClsVariablesSesion
Imports modFunciones.FuncUtiles

Partial Public Class rptEstCtaZentanix

#Region "Atributos"

    ''' <summary>
    ''' Current-account entries for the period. CargarCrossTab adds synthetic balance rows with
    ''' proceso_id 0 to this list and removes them again on the next pass.
    ''' </summary>
    Private lstLibroDiarioCC As New List(Of libro_diario)
    ''' <summary>
    ''' Pending instalments. They are shown in ctbMeses and also used to flag unpaid rows in the
    ''' main table.
    ''' </summary>
    Private lstDeudaCC As New List(Of libro_diario)
    Private lstLibroDiarioCF As New List(Of libro_diario)
    Private lstLibroDiarioSenia As New List(Of libro_diario)
    ''' <summary>
    ''' Lookup lists keyed by proceso id. AgregarSaldo also adds a blank proceso to lstProcesos.
    ''' </summary>
    Private lstProcesos As New List(Of proceso)
    Private lstRecibos As New List(Of recibo)
    Private lstFacturas As New List(Of factura)
    ''' <summary>
    ''' Branch ids from parSucursales. They are re-read on every binding and filter all three ledger
    ''' sources.
    ''' </summary>
    Private lstSucIds As New List(Of Integer)
    Private lstCuentaCFIds As New List(Of Integer)
    Private lstCuentaSeniaIds As New List(Of Integer)
    Private desde As Date, hasta As Date
    Private conciliado As Boolean?
    Private cliente As cliente
    ''' <summary>
    ''' Designed top of ctbTodo, kept so MostrarDatos can restore it after moving the table up.
    ''' </summary>
    Private topOrig As Telerik.Reporting.Drawing.Unit

#End Region

#Region "Sharedde"

    Private Class Booleano
        Property id As Boolean
        Property valor As String
        Sub New(i As Boolean, val As String)
            id = i
            valor = val
        End Sub
    End Class

    ''' <summary>
    ''' Shared running totals, so they keep their values across calls and across report instances
    ''' until MostrarDatos sets them to zero.
    ''' </summary>
    Private Shared _acumulado As Decimal
    Private Shared _acumuladoCF As Decimal
    Private Shared _acumuladoSenia As Decimal

#End Region

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Sets the passed session as the global instance, so later reads of
    ''' ClsVariablesSesion.Instancia in this report use it.
    ''' </summary>
    Public Sub New(clsVarSes As ClsVariablesSesion)

        ' This call is required by the designer.
        InitializeComponent()
        ClsVariablesSesion.Instancia = clsVarSes

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Must be called before the report binds. It fills the fields that MostrarDatos and
    ''' CargarCrossTab read.
    ''' </summary>
    Public Sub CargarDatos(desde As DateTime, hasta As DateTime, cliente As cliente, Optional conciliado As Boolean? = Nothing)

        picLogoEmpresa.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        Me.Name = "EstadoDeCuenta"

        Dim hoy = ClsVariablesSesion.Instancia.FechaHora
        txtImpresion.Value = "Impresión: " & hoy.ToShortDateString & " " & hoy.ToShortTimeString()

        Me.DataSource = cliente

        Me.desde = desde
        Me.hasta = hasta
        Me.cliente = cliente
        Me.conciliado = conciliado

        ' Captured before any binding can move the table.
        topOrig = ctbTodo.Top


        lstLibroDiarioCC = libro_diario.FillEstCtaCliFechaOperacion(cliente.id, desde, hasta, False, False, Nothing, Nothing, conciliado, True)

        ' Takes the distinct proceso ids from whatever ledger rows are loaded at this point. These
        ' ids drive the process, invoice and receipt lookups below.
        Dim lstProcId As List(Of Integer) = (From x In lstLibroDiarioCC.Union(lstLibroDiarioCF).Union(lstLibroDiarioSenia) Select x.proceso_id Distinct).ToList
        lstProcesos = proceso.FillListByProcesoIds(lstProcId, ClsVariablesSesion.Instancia.getConn)
        lstFacturas = factura.FillListByProcesoIds(lstProcId, ClsVariablesSesion.Instancia.getConn)
        ' Adds invoices whose annulment points to these processes. The grouping below keeps only
        ' the first invoice per id, in case both queries return the same one.
        lstFacturas = lstFacturas.Union(factura.FillListByProcesoAnuladoIds(lstProcId, ClsVariablesSesion.Instancia.getConn)).ToList
        lstFacturas = (From f In lstFacturas
                       Group By id = f.id
                       Into a = Group
                       Select a.First()).ToList
        lstRecibos = recibo.FillListByProcesoIds(lstProcId, ClsVariablesSesion.Instancia.getConn)
        lstRecibos = lstRecibos.Union(recibo.FillListByProcesoAnuladoIds(lstProcId, ClsVariablesSesion.Instancia.getConn)).ToList
        lstRecibos = (From r In lstRecibos
                      Group By id = r.id
                      Into a = Group
                      Select a.First()).ToList
        ' The parameter offers every company branch and defaults to all branches in the session's
        ' group.
        Dim parSuc As Telerik.Reporting.ReportParameter = ReportParameters.Item("parSucursales")
        parSuc.AvailableValues.ValueMember = "id"
        parSuc.AvailableValues.DisplayMember = "nombre"
        parSuc.AvailableValues.DataSource = ClsVariablesSesion.Instancia.Empresa.Sucursales
        parSuc.Value = (From s In ClsEnumerados.Instancia.lstSucursalesEnMiGrupo Select s.id).ToList
    End Sub

    Private Sub rptEstCtaGarsania_ItemDataBinding(sender As Object, e As EventArgs) Handles MyBase.ItemDataBinding

        MostrarDatos()

    End Sub
    Private Sub MostrarDatos()

        ' The parameter value is cast to List(Of Integer), so it must hold that type when binding
        ' runs.
        lstSucIds = (From s In CType(ReportParameters.Item("parSucursales").Value, List(Of Integer)) Select s).ToList

        Dim sucText As String = ""
        For Each l In ClsEnumerados.Instancia.lst_Sucursal.FindAll(Function(x) lstSucIds.Contains(x.id))
            sucText &= l.nombre & " - "
        Next
        ' Drops the trailing " - " separator. For one branch "Centro", "Centro - " becomes
        ' "Centro". With no branches the text stays empty.
        If sucText.Trim.Length > 3 Then sucText = sucText.Remove(sucText.Length - 3)
        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString
        txtFechas.Value &= vbCrLf & sucText

        Dim sucursales = ClsEnumerados.Instancia.lst_Sucursal.FindAll(Function(x) lstSucIds.Contains(x.id))
        lstDeudaCC = libro_diario.FillListByCuotasCliente(ClsVariablesSesion.Instancia.getConn, cliente.entidad_id, Nothing, False, "", sucursales, conciliado, Nothing, Nothing, 0, False, True)
        ctbMeses.DataSource = lstDeudaCC
        ' With no pending instalments, the title is hidden and ctbTodo moves up into its place.
        ' Otherwise the designed position saved in topOrig is restored.
        If ctbMeses.DataSource.count = 0 Then
            txtTitCtaCte.Visible = False
            ctbTodo.Top = txtTitCtaCte.Top
        Else
            txtTitCtaCte.Visible = True
            ctbTodo.Top = topOrig
        End If
        ' Resets the running totals so each binding starts its balances from zero.
        _acumulado = 0
        _acumuladoCF = 0
        _acumuladoSenia = 0

        ' Uses the accounts of payment forms of type ANTICIPO that apply to customers. Option
        ' Compare Text already makes the = comparison case-insensitive.
        lstCuentaCFIds = (From X In ClsEnumerados.Instancia.Formas_Pago.FindAll(Function(x) x.tipo.ToUpper = "ANTICIPO" And x.aplicable.ToUpper.Contains("CLIENTE")) Select X.cuenta_id).ToList
        lstLibroDiarioCF = libro_diario.FillListGenerico(ClsVariablesSesion.Instancia.getConn, lstCuentaCFIds, Date.MinValue, Date.MinValue, cliente.id, 0, conciliado, Nothing, True, False, False, False, Nothing, "", False, False, False, lstSucIds)

        Dim seniaServ As servicio = ClsEnumerados.Instancia.lstServicio.Find(Function(x) x.vEsTipo("SENIA"))
        ' If no deposit service exists, lstLibroDiarioSenia keeps its earlier contents.
        If seniaServ IsNot Nothing Then
            lstCuentaSeniaIds = New List(Of Integer)
            lstCuentaSeniaIds.Add(seniaServ.cuenta_id)
            lstLibroDiarioSenia = libro_diario.FillListGenerico(ClsVariablesSesion.Instancia.getConn, lstCuentaSeniaIds, Date.MinValue, Date.MinValue, cliente.id, 0, conciliado, Nothing, True, False, False, False, Nothing, "", False, False, False, lstSucIds)
        End If

        CargarCrossTab()

    End Sub
    Private Sub CargarCrossTab()

        ' Removes the balance rows added on a previous pass, so binding again does not duplicate
        ' them.
        lstLibroDiarioCC.RemoveAll(Function(x) x.proceso_id = 0)

        ' The opening balance covers everything up to the day before desde. The later balance
        ' below covers everything from the day after hasta.
        Dim lstSaldoPrevio = libro_diario.FillEstCtaCliFechaOperacion(cliente.id, Nothing, desde.AddDays(-1), True, True, lstSucIds, Nothing, conciliado, True)
        AgregarSaldo(lstLibroDiarioCC, lstSaldoPrevio, False)

        Dim lstSaldoPost = libro_diario.FillEstCtaCliFechaOperacion(cliente.id, hasta.AddDays(1), Nothing, True, True, lstSucIds, Nothing, conciliado, True)
        AgregarSaldo(lstLibroDiarioCC, lstSaldoPost, True)

        ' Both counts are evaluated. The flag is copied onto every current-account row.
        Dim tieneCtaCte As Boolean = lstLibroDiarioCC.Count > 0 And lstSaldoPost.Count > 0

        ' Balance rows (proceso_id 0) pass the join through the blank proceso that AgregarSaldo
        ' adds, and they skip the branch filter. A missing invoice or receipt is replaced by a new
        ' object, so the id > 0 tests pick the label and date. In order, these come from the
        ' invoice, then the receipt, then the process. marcado reads the receipt before that
        ' replacement, so a row is marked only when it has no receipt and matches a pending
        ' instalment on comprobante, cuota, cuenta and branch.
        Dim lstCrossTab = (From ld In lstLibroDiarioCC
                           Join p In lstProcesos On ld.proceso_id Equals p.id
                           Where ld.proceso_id = 0 OrElse lstSucIds.Contains(ld.sucursal_id)
                           Select ld, p,
                               f = lstFacturas.Find(Function(x) ld.proceso_id <> 0 AndAlso (x.proceso_id = ld.proceso_id Or x.anulado = ld.proceso_id)),
                               r = lstRecibos.Find(Function(x) ld.proceso_id <> 0 AndAlso (x.proceso_id = ld.proceso_id Or x.anulado = ld.proceso_id))
                           Select ld, p, f = If(f, New factura), r = If(r, New recibo),
                               marcado = r Is Nothing And lstDeudaCC.Exists(Function(x) x.comprobante = ld.comprobante And x.cuota = ld.cuota And x.cuenta_id = ld.cuenta_id And x.sucursal_id = ld.sucursal_id)
                           Select ld.id, ld.proceso_id, ld.debe, ld.haber, ld.vDebePeso, ld.vHaberPeso, moneda_id = ld.Moneda.v_Base_o_Moneda.id,
                               moneda_nombre = ld.Moneda.v_Base_o_Moneda.nombre, moneda_orden = ld.Moneda.v_Base_o_Moneda.orden, ld.vencimiento, ld.cuota, ld.cuotas,
                               ld.cuota_cuotas, ld.comprobante, ld.sucursal_id,
                               descripcion = If(ld.proceso_id = 0, If(ld.vencimiento.Date > hasta.Date, "Saldo posterior al " & hasta.ToShortDateString, "Saldo al " & desde.ToShortDateString),
                                             If(f.id > 0, f.v_PrefijoTipoNro,
                                             If(r.id > 0, r.v_PrefijoTipoNro, p.v_CategoriaNombre & " " & ld.comprobante))),
                               fecha = If(ld.proceso_id = 0, ld.vencimiento,
                                       If(f.id > 0, f.fecha,
                                       If(r.id > 0, r.fechahora, p.fechahora))),
                               anulado = If(f.anulado > 0 Or r.anulado > 0, "A", ""), desde, hasta,
                               observacion = If(f.id > 0, f.observacion, ld.Cuenta_Descripcion),
                               marcado, vencido = marcado And ld.vencimiento < FechaHoy,
                               posterior = ld.proceso_id = 0 And ld.vencimiento.Date > hasta.Date,
                               tieneCta = tieneCtaCte, tipo = "CTA CTE").ToList

        ' Each field's name, type and order must match the query above, so that all three sources
        ' share one anonymous type and AddRange accepts them.
        lstCrossTab.AddRange((From ld In lstLibroDiarioCF
                              Select ld.id, ld.proceso_id, ld.debe, ld.haber, ld.vDebePeso, ld.vHaberPeso, moneda_id = ld.Moneda.v_Base_o_Moneda.id,
                                  moneda_nombre = ld.Moneda.v_Base_o_Moneda.nombre, moneda_orden = ld.Moneda.v_Base_o_Moneda.orden, ld.vencimiento, ld.cuota, ld.cuotas,
                                  ld.cuota_cuotas, ld.comprobante, ld.sucursal_id, descripcion = "CREDITO A FAVOR", fecha = ld.vencimiento, anulado = "", desde, hasta,
                                  observacion = ld.Cuenta_Descripcion, marcado = False, vencido = False, posterior = False, tieneCta = False, tipo = "CREDITO A FAVOR").ToList)

        lstCrossTab.AddRange((From ld In lstLibroDiarioSenia
                              Select ld.id, ld.proceso_id, ld.debe, ld.haber, ld.vDebePeso, ld.vHaberPeso, moneda_id = ld.Moneda.v_Base_o_Moneda.id,
                                  moneda_nombre = ld.Moneda.v_Base_o_Moneda.nombre, moneda_orden = ld.Moneda.v_Base_o_Moneda.orden, ld.vencimiento, ld.cuota, ld.cuotas,
                                  ld.cuota_cuotas, ld.comprobante, ld.sucursal_id, descripcion = "SEÑAS", fecha = ld.vencimiento, anulado = "", desde, hasta,
                                  observacion = ld.Cuenta_Descripcion, marcado = False, vencido = False, posterior = False, tieneCta = False, tipo = "SENIA").ToList)

        ctbTodo.DataSource = lstCrossTab

    End Sub
    ''' <summary>
    ''' Appends one synthetic row per base currency to lstLD. The row carries proceso_id 0, so
    ''' CargarCrossTab labels it as a balance.
    ''' </summary>
    Private Sub AgregarSaldo(lstLD As List(Of libro_diario), lstSaldo As List(Of libro_diario), posterior As Boolean)

        ' Ensures a proceso with id 0 exists, so the synthetic rows find a match in the join.
        If Not lstProcesos.Exists(Function(x) x.id = 0) Then
            Dim p As New proceso
            lstProcesos.Add(p)
        End If

        ' Groups the balance entries by base currency and sums v_Importe. The branch of the new
        ' row comes from the first entry in each group.
        For Each saldo In (From l In lstSaldo Group By id = l.Moneda.v_Base_o_Moneda.id Into g = Group Select First = g.First, v_Importe = g.Sum(Function(x) x.v_Importe)).ToList

            Dim liqDific As New libro_diario

            With liqDific
                .id = 0
                .proceso_id = 0
                .sucursal_id = saldo.First.sucursal_id
                .moneda_id = saldo.First.Moneda.v_Base_o_Moneda.id
                ' A positive sum goes to debe. Zero or negative goes to haber as a positive
                ' amount, so a sum of -150 gives haber 150 and debe 0.
                If saldo.v_Importe > 0 Then
                    .debe = saldo.v_Importe
                    .haber = 0
                Else
                    .haber = saldo.v_Importe * -1
                    .debe = 0
                End If
                ' The opening row is dated the day before desde, which is not after hasta, so
                ' CargarCrossTab labels it "Saldo al". The later row is dated after hasta, so it
                ' gets "Saldo posterior al" and posterior = True.
                If posterior Then
                    .vencimiento = hasta.Date.AddDays(1)
                    .comprobante = " Posterior"
                Else
                    .vencimiento = desde.Date.AddDays(-1)
                    .comprobante = " Saldo Anterior"
                End If
            End With

            lstLD.Add(liqDific)

        Next

    End Sub
    ''' <summary>
    ''' Adds the amount to the shared total and returns the new total. Calls with 100 and then -30
    ''' return 100 and then 70. The CF and Senia versions below work the same way on their own
    ''' totals.
    ''' </summary>
    Shared Function getSaldoAcumulado(saldo As Double) As Decimal

        _acumulado += saldo

        Return _acumulado

    End Function
    Shared Function getSaldoAcumuladoCF(saldo As Double) As Decimal

        _acumuladoCF += saldo

        Return _acumuladoCF

    End Function
    Shared Function getSaldoAcumuladoSenia(saldo As Double) As Decimal

        _acumuladoSenia += saldo

        Return _acumuladoSenia

    End Function

End Class
