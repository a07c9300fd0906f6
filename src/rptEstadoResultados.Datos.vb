' Builds the data for an income statement report. The parameterised CargarDatos writes the header
' texts and stores the filters. BuscarCuentas then fills the account id lists, and the
' parameterless CargarDatos fills the four journal entry lists. When merchandise, services or
' expenses have entries, the lists go to CalculosAuxEstadoResultados and are merged into rows for
' the crosstab ctbER. The id lists are instance fields, so BuscarCuentas must run before the rows
' are built. Option Compare Text makes string comparisons in this file case-insensitive.
Option Compare Text

Imports System.Collections.Generic
Imports System.Linq
Imports modEntities
Imports modFunciones

Partial Public Class rptEstadoResultados
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Journal entries for each section; they become rows in the order PRODUCTOS, SERVICIOS,
    ''' EGRESOS, IMPUESTOS.
    ''' </summary>
    Dim lstMercaderias As New List(Of modEntities.libro_diario)
    Dim lstServicios As New List(Of modEntities.libro_diario)
    Dim lstEgresos As New List(Of modEntities.libro_diario)
    Dim lstImpuestos As New List(Of modEntities.libro_diario)

    ''' <summary>
    ''' Account id sets built by BuscarCuentas. A merchandise or service row whose account is in
    ''' lstCtaVtaId is labelled VENTA; any other is labelled COSTO.
    ''' </summary>
    Private lstCtaMercId As New List(Of Integer)
    Private lstCtaServId As New List(Of Integer)
    Private lstCtaVtaId As New List(Of Integer)
    Private lstCtaEgrId As New List(Of Integer)
    Private lstCtaImpId As New List(Of Integer)

    ''' <summary>
    ''' Clones of descendant expense accounts, each with madre_id set to the configured top expense
    ''' parent.
    ''' </summary>
    Private lstCuentasAux As New List(Of cuenta)


    ''' <summary>
    ''' Zero means no branch filter; it changes only when CargarDatos receives a nonzero id.
    ''' </summary>
    Private sucursalId As Integer = 0

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Stores the session in the shared ClsVariablesSesion.Instancia, which CargarDatos reads for
    ''' the header logo.
    ''' </summary>
    Public Sub New(ClsVarSess As ClsVariablesSesion)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ClsVariablesSesion.Instancia = ClsVarSess

    End Sub

    Public Sub CargarDatos(desde As DateTime, hasta As DateTime, Optional sucursalId As Integer = 0, Optional conciliados As Boolean? = Nothing, Optional Real As Boolean? = Nothing)

        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        Me.txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbCrLf


        ' The branch id is stored even when lst_Sucursal has no match; only the name line is
        ' skipped.
        If sucursalId <> 0 Then
            Dim s = ClsEnumerados.Instancia.lst_Sucursal.Find(Function(x) x.id = sucursalId)

            If s IsNot Nothing Then Me.txtFechas.Value &= "Sucursal: " & s.nombre & vbCrLf

            Me.sucursalId = sucursalId
        End If

        ' A conciliados value of True adds no filter text.
        If conciliados Is Nothing Then
            Me.txtFechas.Value &= "Todas las operaciones"
        ElseIf Not conciliados Then
            Me.txtFechas.Value &= "Operaciones no conciliadas"
        End If


        Dim hora = ClsMain.FechaHora
        Me.txtImpresion.Value = "Impresión: " & hora.ToShortDateString & " " & hora.ToShortTimeString

        Me.desde = desde
        Me.hasta = hasta
        Me.conciliados = conciliados
        Me.reg_real = Real



        ' Section labels for the report parameters; they match the first field of the rows built
        ' below.
        Dim ProdServ(1) As String
        ProdServ(0) = "PRODUCTOS"
        ProdServ(1) = "SERVICIOS"
        Me.ReportParameters("ProdServ").Value = ProdServ

        Dim EgrImp(1) As String
        EgrImp(0) = "EGRESOS"
        EgrImp(1) = "IMPUESTOS"
        Me.ReportParameters("EgrImp").Value = EgrImp

        ' Must run first so that lstCtaVtaId is complete when the rows are labelled VENTA or
        ' COSTO.
        BuscarCuentas()

        CargarDatos()

        ' Tax entries are not counted here, so a period with only tax entries hides the crosstab.
        If lstMercaderias.Union(lstServicios).Union(lstEgresos).Count > 0 Then

            ctbER.Visible = True

            ' Initialised before the rows are built, because tax rows read per-branch totals from
            ' it.
            CalculosAuxEstadoResultados.Inicializar(lstMercaderias, lstServicios, lstCtaVtaId, lstEgresos, lstImpuestos)
            Dim lstGastoTipo = ClsEnumerados.Instancia.lstGastoTipo

            ' Each entry becomes a row with its section name and order 1 to 4. The three Decimal
            ' slots stay zero except in tax rows, which carry totalVentas, totalUtilidad and
            ' totalConceptos for the entry's branch. Each block is sorted by sucursal_id, and
            ' Union drops rows that compare equal.
            ctbER.DataSource =
                lstMercaderias.Select(Function(l) New FilaEstadoResultados(Of String, Integer, Integer, Integer, Integer, Integer, String, String, Decimal, Decimal, Decimal, String, Decimal, Decimal, Date, String)("PRODUCTOS", 1, l.id, l.cuenta_id, l.Cuenta.madre_id, l.sucursal_id, l.Cuenta_Descripcion, l.vCuentaMadre, 0, 0, 0, l.Sucursal.nombre, l.debe, l.haber, l.vencimiento, If(lstCtaVtaId.Contains(l.cuenta_id), "VENTA", "COSTO"))).OrderBy(Function(x) x.sucursal_id).ToList().Union(
                lstServicios.Select(Function(l) New FilaEstadoResultados(Of String, Integer, Integer, Integer, Integer, Integer, String, String, Decimal, Decimal, Decimal, String, Decimal, Decimal, Date, String)("SERVICIOS", 2, l.id, l.cuenta_id, l.Cuenta.madre_id, l.sucursal_id, l.Cuenta_Descripcion, l.vCuentaMadre, 0, 0, 0, l.Sucursal.nombre, l.debe, l.haber, l.vencimiento, If(lstCtaVtaId.Contains(l.cuenta_id), "VENTA", "COSTO"))).OrderBy(Function(x) x.sucursal_id)).ToList().Union(
                lstEgresos.Select(Function(l) New FilaEstadoResultados(Of String, Integer, Integer, Integer, Integer, Integer, String, String, Decimal, Decimal, Decimal, String, Decimal, Decimal, Date, String)("EGRESOS", 3, l.id, l.cuenta_id, l.Cuenta.madre_id, l.sucursal_id, l.Cuenta_Descripcion, l.vCuentaMadre, 0, 0, 0, l.Sucursal.nombre, l.debe, l.haber, l.vencimiento, "")).OrderBy(Function(x) x.sucursal_id)).ToList().Union(
                lstImpuestos.Select(Function(l) New FilaEstadoResultados(Of String, Integer, Integer, Integer, Integer, Integer, String, String, Decimal, Decimal, Decimal, String, Decimal, Decimal, Date, String)("IMPUESTOS", 4, l.id, l.cuenta_id, l.Cuenta.madre_id, l.sucursal_id, l.Cuenta_Descripcion, l.vCuentaMadre, CalculosAuxEstadoResultados.totalVentas(l.sucursal_id), CalculosAuxEstadoResultados.totalUtilidad(l.sucursal_id), CalculosAuxEstadoResultados.totalConceptos(l.sucursal_id), l.Sucursal.nombre, l.debe, l.haber, l.vencimiento, "")
                ).OrderBy(Function(x) x.sucursal_id)).ToList()

        Else
            ctbER.Visible = False
        End If


    End Sub


    ''' <summary>
    ''' Collects the account ids for each section from configured parameters, the cached account
    ''' tree, the services and the taxes, and removes duplicates in each list.
    ''' </summary>
    Private Sub BuscarCuentas()

        ' If the value is not numeric, no merchandise account is collected.
        Dim ctaIngresoMercaderiaCcs = parametro.GetValor("CUENTA INGRESOS VENTAS MERCADERIA", 51100000, "")

        If IsNumeric(ctaIngresoMercaderiaCcs) Then

            Dim ctaIngresoMercaderia = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = ctaIngresoMercaderiaCcs)

            If ctaIngresoMercaderia IsNot Nothing Then
                ' Every descendant is both merchandise and sales. The acobrar account of its first
                ' child is added to merchandise only, so entries on it are labelled COSTO.
                For Each h In cuenta.getHijosRecursive(ctaIngresoMercaderia)
                    lstCtaMercId.Add(h.id)
                    lstCtaVtaId.Add(h.id)
                    Dim haux = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.madre_id = h.id)
                    If haux IsNot Nothing Then lstCtaMercId.Add(haux.acobrar)
                Next
            End If

        End If

        lstCtaMercId = lstCtaMercId.Distinct.ToList

        Dim ctaServCcs = parametro.GetValor("Cuenta de Servicios", 11620001, "")

        If IsNumeric(ctaServCcs) Then
            Dim cts = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = ctaServCcs)
            If cts IsNot Nothing Then
                lstCtaServId.Add(cts.id)
                lstCtaVtaId.Add(cts.id)
            End If
            ' This child lookup uses the parameter value, so it runs even if the services account
            ' itself is not found.
            Dim ctsp = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.madre_id = ctaServCcs)
            If ctsp IsNot Nothing Then lstCtaServId.Add(ctsp.id)
        End If

        ' Only client invoice services count, and each one's account is sorted by its leading
        ' digit. For example, 51200000 is both a service and a sale, while 41200000 is a service
        ' only. A "1" account passes on its acobrar id if that id starts with 4, and its ingreso
        ' id if that id starts with 5.
        For Each c In ClsEnumerados.Instancia.lstServicio.FindAll(Function(x) x.aplicable.ToUpper.Contains("CLIENTE") And x.tipo.ToUpper.Contains("FACTURA")).Select(Function(x) x.Cuenta).ToList
            If c.id.ToString.StartsWith("4") Then
                lstCtaServId.Add(c.id)
            ElseIf c.id.ToString.StartsWith("5") Then
                lstCtaServId.Add(c.id)
                lstCtaVtaId.Add(c.id)
            ElseIf c.id.ToString.StartsWith("1") Then
                If c.acobrar.ToString.StartsWith("4") Then lstCtaServId.Add(c.acobrar)
                If c.ingreso.ToString.StartsWith("5") Then
                    lstCtaServId.Add(c.ingreso)
                    lstCtaVtaId.Add(c.ingreso)
                End If
            End If
        Next

        lstCtaServId = lstCtaServId.Distinct.ToList

        lstCtaVtaId = lstCtaVtaId.Distinct.ToList

        ' A comma-separated list of parent expense ids; each parent and all its descendants count
        ' as expenses.
        Dim Ccs As String = parametro.GetValor("CUENTAS MADRES GASTOS", "42000000,43000000,44000000", "Ids de cuentas de gastos separados por coma.")


        If Ccs <> "" Then
            Dim LCcs As String() = Ccs.Split(","c)
            For Each idMadre In LCcs
                Dim ctaMadre = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = idMadre)

                If ctaMadre IsNot Nothing Then
                    lstCtaEgrId.Add(ctaMadre.id)

                    For Each h In cuenta.getHijosRecursive(ctaMadre)
                        lstCtaEgrId.Add(h.id)
                        Dim cta = h.Clone
                        ' Every descendant, however deep, is grouped under the configured parent
                        ' instead of its direct parent.
                        cta.madre_id = CInt(idMadre)
                        lstCuentasAux.Add(cta)
                    Next
                End If

            Next

        End If

        lstCtaEgrId = lstCtaEgrId.Distinct.ToList

        ' Each configured tax contributes its account.
        lstCtaImpId.AddRange(ClsEnumerados.Instancia.lst_impuesto.Select(Function(x) x.cuenta_id))
        lstCtaImpId = lstCtaImpId.Distinct.ToList
    End Sub

End Class
