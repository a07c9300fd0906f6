' Builds a client's account-statement report: CargarDatos stores the date range, client and
' reconciliation filter, loads the client's ledger entries and the processes, invoices and
' receipts linked to them, and fills the branch parameter. When the report binds, MostrarDatos
' reads the chosen branches, loads pending instalment debt, advance-payment and deposit ledger
' entries for those branches, and then calls CargarCrossTab. CargarDatos must run before rendering
' because it saves the layout position and values that MostrarDatos reuses.
Option Compare Text

Imports modEntities
Imports MySql.Data.MySqlClient

Partial Public Class rptEstCtaGarsania_AntesDeT2019
    Inherits Telerik.Reporting.Report

    Private lstLibroDiarioCC As New List(Of libro_diario)
    Private lstDeudaCC As New List(Of libro_diario)
    Private lstLibroDiarioCF As New List(Of libro_diario)
    Private lstLibroDiarioSenia As New List(Of libro_diario)
    Private lstProcesos As New List(Of proceso)
    Private lstRecibos As New List(Of recibo)
    Private lstFacturas As New List(Of factura)
    Private lstSucIds As New List(Of Integer)
    Private lstCuentaCFIds As New List(Of Integer)
    Private lstCuentaSeniaIds As New List(Of Integer)

    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Replaces the shared session instance, so every later ClsVariablesSesion.Instancia read in
    ''' this report uses clsVarSes.
    ''' </summary>
    Public Sub New(ByVal clsVarSes As ClsVariablesSesion)
        MyBase.New()
        InitializeComponent()
        ClsVariablesSesion.Instancia = clsVarSes
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal cliente As modEntities.cliente,
                           Optional ByVal conciliado As Boolean? = Nothing, Optional lstComprobanteFiltrar As List(Of String) = Nothing)

        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        Me.Name = "EstadoDeCuenta"
        With ClsVariablesSesion.Instancia.FechaHora
            txtImpresion.Value = "Impresión: " & .ToShortDateString & " " & .ToShortTimeString
        End With

        Me.DataSource = cliente
        Me.desde = desde
        Me.hasta = hasta
        Me.cliente = cliente
        Me.conciliado = conciliado

        ' Saved so MostrarDatos can move ctbTodo back here after shifting it up on an earlier
        ' binding.
        topOrig = ctbTodo.Top

        lstLibroDiarioCC = libro_diario.FillEstCtaCliFechaOperacion(cliente.id, desde, hasta, False, False, Nothing, Nothing, conciliado, True)


        ' Count is used as a Boolean, so an empty list, like Nothing, leaves every entry
        ' unfiltered.
        If lstComprobanteFiltrar IsNot Nothing AndAlso lstComprobanteFiltrar.Count Then
            lstLibroDiarioCC = lstLibroDiarioCC.FindAll(Function(x) lstComprobanteFiltrar.Contains(x.comprobante_codigo)).ToList
        End If

        ' Collects each process id once to drive the following process, invoice and receipt
        ' queries.
        Dim lstProcesosId = lstLibroDiarioCC.Union(lstLibroDiarioCF).Union(lstLibroDiarioSenia).Select(Function(x) x.proceso_id).Distinct().ToList
        lstProcesos = proceso.FillListByProcesoIds(lstProcesosId, ClsVariablesSesion.Instancia.getConn)
        lstFacturas = factura.FillListByProcesoIds(lstProcesosId, ClsVariablesSesion.Instancia.getConn)
        ' Invoices tied to cancelled processes are added to the active ones.
        lstFacturas = lstFacturas.Union(factura.FillListByProcesoAnuladoIds(lstProcesosId, ClsVariablesSesion.Instancia.getConn)).ToList
        ' Grouping by id keeps only the first factura per id, so an invoice returned by both
        ' queries is listed once.
        lstFacturas = (From f In lstFacturas Group By id = f.id Into Group Select Group.First).ToList
        lstRecibos = recibo.FillListByProcesoIds(lstProcesosId, ClsVariablesSesion.Instancia.getConn)
        lstRecibos = lstRecibos.Union(recibo.FillListByProcesoAnuladoIds(lstProcesosId, ClsVariablesSesion.Instancia.getConn)).ToList
        lstRecibos = (From r In lstRecibos Group By id = r.id Into Group Select Group.First).ToList


        Dim parSucursales As Telerik.Reporting.ReportParameter = Me.ReportParameters("parSucursales")
        parSucursales.AvailableValues.ValueMember = "id"
        parSucursales.AvailableValues.DisplayMember = "nombre"
        parSucursales.AvailableValues.DataSource = ClsVariablesSesion.Instancia.Empresa.SucursalesConLogin
        ' Selects by default every branch in the user's group; the user can change this before
        ' rendering.
        parSucursales.Value = (From x In ClsEnumerados.Instancia.lstSucursalesEnMiGrupo Select x.id).ToList()
    End Sub

    ''' <summary>
    ''' Data is reloaded on each binding so it follows the current parameter values.
    ''' </summary>
    Private Sub rptEstCtaGarsania_ItemDataBinding(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ItemDataBinding
        MostrarDatos()
    End Sub
    Private Sub MostrarDatos()

        'Armo lista de sucursales que el usuario selecciono
        lstSucIds = New List(Of Integer)
        ' Values that are not numeric are skipped and do not select a branch.
        For Each valueSelecForEach In CType(Me.ReportParameters("parSucursales").Value, IEnumerable)
            If IsNumeric(valueSelecForEach) Then lstSucIds.Add(CInt(valueSelecForEach))
        Next
        Dim sucursales As String
        sucursales = ""

        For Each sucursal In ClsEnumerados.Instancia.lst_Sucursal.FindAll(Function(x) lstSucIds.Contains(x.id))
            sucursales = sucursales + sucursal.nombre + " - "
        Next
        ' Removes the trailing " - ", e.g. "Centro - Norte - " becomes "Centro - Norte"; with no
        ' branches the string stays empty.
        If sucursales.Trim.Length > 3 Then sucursales = sucursales.Remove(sucursales.Length - 3)

        txtFechas.Value = "Desde: " + desde.ToShortDateString + " Hasta: " + hasta.ToShortDateString
        txtFechas.Value &= vbNewLine & sucursales

        Dim sucs = ClsEnumerados.Instancia.lst_Sucursal.FindAll(Function(x) lstSucIds.Contains(x.id))
        lstDeudaCC = libro_diario.FillListByCuotasCliente(ClsVariablesSesion.Instancia.getConn, cliente.entidad_id, Nothing, False, "", sucs, conciliado, Nothing, Nothing, 0, False, True)

        ctbMeses.DataSource = lstDeudaCC
        ' With no debt rows the title is hidden and ctbTodo moves up into its place; otherwise the
        ' position saved in CargarDatos is restored.
        If ctbMeses.DataSource.count = 0 Then
            txtTitCtaCte.Visible = False
            ctbTodo.Top = txtTitCtaCte.Top
        Else
            txtTitCtaCte.Visible = True
            ctbTodo.Top = topOrig
        End If
        ' Running totals are reset so each binding starts again from zero.
        _acumulado = 0
        _acumuladoCF = 0
        _acumuladoSenia = 0

        ' Advance-payment accounts are the cuenta_id of payment methods whose type is ANTICIPO and
        ' that apply to clients.
        lstCuentaCFIds = (From X In ClsEnumerados.Instancia.Formas_Pago.FindAll(Function(x) x.tipo.ToUpper = "ANTICIPO" And x.aplicable.ToUpper.Contains("CLIENTE")) Select X.cuenta_id).ToList
        lstLibroDiarioCF = libro_diario.FillListGenerico(ClsVariablesSesion.Instancia.getConn, lstCuentaCFIds, Nothing, Nothing, cliente.id, 0, conciliado, Nothing, True, False, False, False, Nothing, "", False, False, False, lstSucIds)

        Dim sen = ClsEnumerados.Instancia.lstServicio.Find(AddressOf esSenia)
        ' If no service matches esSenia, lstLibroDiarioSenia keeps its earlier contents, which
        ' start as an empty list.
        If sen IsNot Nothing Then
            lstCuentaSeniaIds = New List(Of Integer)
            lstCuentaSeniaIds.Add(sen.cuenta_id)
            lstLibroDiarioSenia = libro_diario.FillListGenerico(ClsVariablesSesion.Instancia.getConn, _
                                                             lstCuentaSeniaIds, Nothing, Nothing, cliente.id, 0, conciliado, Nothing, True, False, False, False, Nothing, "", False, False, False, lstSucIds)
        End If

        ' Runs last, after all the lists for the selected branches are loaded.
        CargarCrossTab()
    End Sub

End Class
