' Loads the data for a customer account-statement report and binds it to the report's layout and
' its month-by-month cross-tab. CargarDatos must run first: it stores the date range, customer and
' reconciliation filter, loads the customer's ledger entries with their related processes,
' invoices and receipts, and fills the branch and yes/no parameter pickers. When the report binds,
' the chosen parameters are read and MostrarDatos loads the installment debt and the advance and
' deposit ledger entries. It then calls CargarCrossTab. With Option Compare Text, string
' comparisons made with = ignore case.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MySql.Data.MySqlClient
Imports modFunciones
Imports modEntities
Imports Telerik.ReportViewer.WinForms
Partial Public Class rptEstCtaGarsania
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Informe en Telerik RePorts, muestra el estado de cuenta de un cliente en un rango de fechas. Utiliza formato Cross-Tab para mostrar la diferencia de saldos mes a mes mediante la utilizacion de una vista en la base de datos para consulta.
    ''' </summary>
    ''' <remarks></remarks>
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
    ''' <summary>
    ''' Read once, when the report object is created.
    ''' </summary>
    Private mostrarColumCuenta As Boolean = cfg_Configuracion.Param_MOSTRAR_CUENTA_ESTADO_CUENTA

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Stores the given session in the shared singleton, which every later query here reads for its
    ''' connection, branch and timestamp.
    ''' </summary>
    Public Sub New(clsVarSes As ClsVariablesSesion)
        InitializeComponent()
        ClsVariablesSesion.Instancia = clsVarSes
    End Sub

    Public Sub CargarDatos(desde As Date, hasta As Date, cliente As modEntities.cliente, Optional conciliado As Boolean? = Nothing, Optional lstComprobanteFiltrar As List(Of String) = Nothing)
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Me.Name = "EstadoDeCuenta"
        With ClsVariablesSesion.Instancia.FechaHora
            txtImpresion.Value = "Impresión: " & .ToShortDateString & " " & .ToShortTimeString
        End With
        Me.DataSource = cliente
        Me.desde = desde
        Me.hasta = hasta
        Me.cliente = cliente
        Me.conciliado = conciliado
        ' Keeps the layout position so MostrarDatos can put ctbTodo back after moving it up.
        topOrig = ctbTodo.Top
        lstLibroDiarioCC = libro_diario.FillEstCtaCliFechaOperacion(cliente.id, desde, hasta, False, False, Nothing, Nothing, conciliado, True)
        If lstComprobanteFiltrar IsNot Nothing AndAlso lstComprobanteFiltrar.Count > 0 Then
            ' Keeps only entries whose descripcion exactly matches one of the given voucher names;
            ' List.Contains is not affected by Option Compare Text.
            lstLibroDiarioCC = lstLibroDiarioCC.FindAll(Function(obj) lstComprobanteFiltrar.Contains(obj.descripcion)).ToList
        End If
        ' Collects the distinct process ids of the ledger entries loaded so far; these ids drive
        ' the process, invoice and receipt queries below.
        Dim lstProcIds As List(Of Integer) = lstLibroDiarioCC.Union(lstLibroDiarioCF).Union(lstLibroDiarioSenia).Select(Function(x) x.proceso_id).Distinct.ToList

        lstProcesos = modEntities.proceso.FillListByProcesoIds(lstProcIds, ClsVariablesSesion.Instancia.getConn)
        lstFacturas = modEntities.factura.FillListByProcesoIds(lstProcIds, ClsVariablesSesion.Instancia.getConn)
        ' Adds invoices found through voided processes to those found through active ones.
        lstFacturas = lstFacturas.Union(modEntities.factura.FillListByProcesoAnuladoIds(lstProcIds, ClsVariablesSesion.Instancia.getConn)).ToList
        ' The two queries can return the same invoice, so rows are grouped by id and only the
        ' first of each group is kept.
        lstFacturas = (From f In lstFacturas Group By f.id Into a = Group Select a.First).ToList

        lstRecibos = modEntities.recibo.FillListByProcesoIds(lstProcIds, ClsVariablesSesion.Instancia.getConn)
        lstRecibos = lstRecibos.Union(modEntities.recibo.FillListByProcesoAnuladoIds(lstProcIds, ClsVariablesSesion.Instancia.getConn)).ToList
        ' Removes duplicate receipts by id in the same way as invoices.
        lstRecibos = (From r In lstRecibos Group By r.id Into a = Group Select a.First).ToList

        With Me.ReportParameters.Item("parSucursales") 'Para el desplegable de sucursales a seleccionar.
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "nombre"
            .AvailableValues.DataSource = ClsVariablesSesion.Instancia.Empresa.SucursalesConLogin.Where(Function(s) s.activa).Select(Function(s) s).ToList
            ' By default the picker selects every branch in the user's group.
            .Value = (From x In ClsEnumerados.Instancia.lstSucursalesEnMiGrupo Select x.id).ToList
        End With
        Dim fuente As New List(Of Booleano)
        fuente.Add(New Booleano(False, "NO"))
        fuente.Add(New Booleano(True, "SI"))
        With Me.ReportParameters.Item("parVerObs") 'Para el desplegable si/no de ver los motivos del anulado.
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "valor"
            .AvailableValues.DataSource = fuente
            ' Voided-entry notes are shown unless the user picks NO.
            .Value = True
        End With
    End Sub


    ''' <summary>
    ''' Runs when the report binds, after the viewer has applied the user's parameter choices, so
    ''' the values read here are the final ones.
    ''' </summary>
    Private Sub rptEstCtaGarsania_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        Dim processingReport As Telerik.Reporting.Processing.Report = CType(sender, Telerik.Reporting.Processing.Report)
        mostrarObservaciones = processingReport.Parameters("parVerObs").Value
        lstSucIds = New List(Of Integer)
        For Each par In processingReport.Parameters("parSucursales").Value
            ' Non-numeric entries in the multi-value parameter are skipped.
            If IsNumeric(par) Then
                lstSucIds.Add(par)
            End If
        Next

        Dim sucs As String = ""
        For Each sucu In ClsEnumerados.Instancia.lst_Sucursal.FindAll(Function(x) lstSucIds.Contains(x.id))
            sucs &= sucu.nombre & " - "
        Next
        ' Removes the trailing " - " separator, so "Centro - Norte - " becomes "Centro - Norte";
        ' with no branch selected, the text stays empty.
        If sucs.Trim.Length > 3 Then
            sucs = sucs.Remove(sucs.Length - 3)
        End If
        Me.txtFechas.Value = "Desde: " & Me.desde.ToShortDateString & " Hasta: " & Me.hasta.ToShortDateString
        Me.txtFechas.Value &= vbNewLine & sucs
        MostrarDatos()
    End Sub

    Private Sub MostrarDatos()
        Dim lstSucs = ClsEnumerados.Instancia.lst_Sucursal.FindAll(Function(k) lstSucIds.Contains(k.id))

        lstDeudaCC = modEntities.libro_diario.FillListByCuotasCliente(ClsVariablesSesion.Instancia.getConn, Me.cliente.entidad_id, Nothing, False, "", lstSucs, Me.conciliado, Nothing, Nothing, 0, False, True)

        Me.ctbMeses.DataSource = lstDeudaCC
        ' With no debt rows, the cross-tab title is hidden and ctbTodo moves up into its place.
        ' This relies on topOrig having been set in CargarDatos.
        If Me.ctbMeses.DataSource.count = 0 Then
            Me.txtTitCtaCte.Visible = False
            Me.ctbTodo.Top = Me.txtTitCtaCte.Top
        Else
            Me.txtTitCtaCte.Visible = True
            Me.ctbTodo.Top = Me.topOrig
        End If
        ' Resets the running totals so that each binding pass starts from zero.
        _acumulado = 0
        _acumuladoCF = 0
        _acumuladoSenia = 0

        ' Advance accounts are those of payment forms of type ANTICIPO whose applicable text
        ' contains CLIENTE.
        lstCuentaCFIds = ClsEnumerados.Instancia.Formas_Pago.FindAll(Function(x) x.tipo.ToUpper = "ANTICIPO" And x.aplicable.ToUpper.Contains("CLIENTE")).Select(Function(X) X.cuenta_id).ToList
        lstLibroDiarioCF = modEntities.libro_diario.FillListGenerico(ClsVariablesSesion.Instancia.getConn, lstCuentaCFIds, Date.MinValue, Date.MinValue, Me.cliente.id, 0, Me.conciliado, Nothing, True, False, False, False, Nothing, "", False, False, False, lstSucIds)

        Dim servSenia = ClsEnumerados.Instancia.lstServicio.Find(Function(x) x.es_senia)
        ' If no service is marked as a deposit, lstLibroDiarioSenia keeps its previous contents.
        If servSenia IsNot Nothing Then
            lstCuentaSeniaIds = New List(Of Integer)
            lstCuentaSeniaIds.Add(servSenia.cuenta_id)
            lstLibroDiarioSenia = modEntities.libro_diario.FillListGenerico(ClsVariablesSesion.Instancia.getConn, lstCuentaSeniaIds, Date.MinValue, Date.MinValue, Me.cliente.id, 0, Me.conciliado, Nothing, True, False, False, False, Nothing, "", False, False, False, lstSucIds)
        End If

        ' Builds the cross-tab only after all three ledger lists and the debt list are loaded.
        CargarCrossTab()
    End Sub
End Class
