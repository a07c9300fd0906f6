' Builds a semester income statement for the report: the public CargarDatos writes the header
' text, stores the date range, branch and flag filters in fields, then calls BuscarCuentas to
' gather account ids and the private CargarDatos to load journal lines for them. The two calls
' must run in that order, because the id lists built by the first are the query filters of the
' second. The loaded lines are then bound to ctbER as one row list tagged by section. Option
' Compare Text makes string comparisons with = and <> in this class case-insensitive.
Option Compare Text
Imports modEntities
Imports modFunciones
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptReporteSemestral
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Journal lines per section, replaced by the private CargarDatos; lstCtasCtes is filled in the
    ''' public CargarDatos instead.
    ''' </summary>
    Dim lstMercaderias As New List(Of libro_diario)
    Dim lstServicios As New List(Of libro_diario)
    Dim lstEgresos As New List(Of libro_diario)
    Dim lstImpuestos As New List(Of libro_diario)
    Dim lstCtasCtes As New List(Of oLibroDiario)
    ''' <summary>
    ''' Account id lists built by BuscarCuentas; lstCtaVtaId marks which product or service accounts
    ''' count as VENTA rather than COSTO.
    ''' </summary>
    Dim lstCtaMercId As New List(Of Integer)
    Dim lstCtaServId As New List(Of Integer)
    Dim lstCtaVtaId As New List(Of Integer)
    Dim lstCtaEgrId As New List(Of Integer)
    Dim lstCtaImpId As New List(Of Integer)
    ''' <summary>
    ''' Clones of expense accounts whose madre_id is rewritten to the configured top parent, so
    ''' expense lines group under that parent.
    ''' </summary>
    Dim lstCuentasAux As New List(Of cuenta)

    ''' <summary>
    ''' Filters kept between the public CargarDatos and the private loader, which reads them instead
    ''' of taking parameters.
    ''' </summary>
    Dim desde, hasta As Date
    Dim conciliados As Nullable(Of Boolean)
    Dim reg_real As Nullable(Of Boolean)
    Dim sucursalId As Integer = 0

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Stores the session in the shared instance, which later supplies the logo and the connection.
    ''' </summary>
    Sub New(ClsVarSess As ClsVariablesSesion)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        ClsVariablesSesion.Instancia = ClsVarSess

    End Sub

    Public Sub CargarDatos(desde As Date, hasta As Date, Optional sucursalId As Integer = Nothing, Optional conciliados As Nullable(Of Boolean) = Nothing, Optional Real As Nullable(Of Boolean) = Nothing)
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbNewLine
        ' On an Integer, <> Nothing means <> 0, so branch 0 adds no header line and leaves the
        ' field at 0.
        If sucursalId <> Nothing Then
            Dim Sucs = ClsEnumerados.Instancia.lst_Sucursal.Find(Function(x) x.id = sucursalId)
            If Sucs IsNot Nothing Then
                txtFechas.Value &= "Sucursal: " & Sucs.nombre & vbNewLine
            End If
            Me.sucursalId = sucursalId
        End If

        ' Nothing gives "Todas las operaciones", False gives "Operaciones no conciliadas", and
        ' True adds no text.
        If conciliados Is Nothing Then
            txtFechas.Value &= "Todas las operaciones"
        Else
            If Not conciliados = True Then
                txtFechas.Value &= "Operaciones no conciliadas"
            End If
        End If

        Dim fechaActual = ClsMain.FechaHora
        txtImpresion.Value = "Impresión: " & fechaActual.ToShortDateString & " " & fechaActual.ToShortTimeString

        Me.desde = desde
        Me.hasta = hasta
        Me.conciliados = conciliados
        Me.reg_real = Real

        Dim Ventas() As String = {"PRODUCTOS", "SERVICIOS"}
        ' Every section name is set as the parameter value, so all sections are selected.
        Me.ReportParameters("ProdServ").Value = Ventas

        Dim EgrImp() As String = {"EGRESOS", "IMPUESTOS", "CUENTAS"}
        Me.ReportParameters("EgrImp").Value = EgrImp

        ' BuscarCuentas must fill the id lists before the loader queries with them.
        BuscarCuentas()
        CargarDatos()

        ' Only products, services and expenses decide visibility; accounts and taxes do not.
        If lstMercaderias.Union(lstServicios).Union(lstEgresos).Count > 0 Then

            ctbER.Visible = True
            ' Must run before the rows are built, because EGRESOS and CUENTAS rows read per-branch
            ' totals from it.
            CalculosAuxEstadoResultados.Inicializar(lstMercaderias, lstServicios, lstCtaVtaId, lstEgresos, lstImpuestos)
            '  Estado de Resultados
            Dim lstTiposGastos = ClsEnumerados.Instancia.lstGastoTipo
            ' Only hasta is passed as a date here, so desde does not limit these account lines.
            lstCtasCtes = oLibroDiario.FillDeudoresGroupVencimiento(Nothing, hasta, Nothing, "", Nothing, 0, Nothing)

            ' Rows carry the section name and an order 1 to 4; products and services get 0 for the
            ' three totals. The last field is VENTA or COSTO by lstCtaVtaId, the expense type for
            ' EGRESOS or "" when no type matches, or "CUENTA".
            ctbER.DataSource = lstMercaderias _
                    .Select(Function(l) New FilaEstadoResultados(Of String, Integer, Integer, Integer, Integer, Integer, String, String, Decimal, Decimal, Decimal, String, Decimal, Decimal, DateTime, String)("PRODUCTOS", 1, l.id, l.cuenta_id, l.Cuenta.madre_id, l.sucursal_id, l.Cuenta_Descripcion, l.vCuentaMadre, 0, 0, 0, l.Sucursal.nombre, l.debe, l.haber, l.vencimiento, If(lstCtaVtaId.Contains(l.cuenta_id), "VENTA", "COSTO"))) _
                        .ToList _
                    .Union(lstServicios.Select(Function(l) New FilaEstadoResultados(Of String, Integer, Integer, Integer, Integer, Integer, String, String, Decimal, Decimal, Decimal, String, Decimal, Decimal, DateTime, String)("SERVICIOS", 2, l.id, l.cuenta_id, l.Cuenta.madre_id, l.sucursal_id, l.Cuenta_Descripcion, l.vCuentaMadre, 0, 0, 0, l.Sucursal.nombre, l.debe, l.haber, l.vencimiento, If(lstCtaVtaId.Contains(l.cuenta_id), "VENTA", "COSTO")))).ToList _
                    .Union(lstEgresos.Select(Function(l) New FilaEstadoResultados(Of String, Integer, Integer, Integer, Integer, Integer, String, String, Decimal, Decimal, Decimal, String, Decimal, Decimal, DateTime, String)("EGRESOS", 3, l.id, l.cuenta_id, l.Cuenta.madre_id, l.sucursal_id, l.Cuenta_Descripcion, l.vCuentaMadre, CalculosAuxEstadoResultados.totalVentas(l.sucursal_id), CalculosAuxEstadoResultados.totalUtilidad(l.sucursal_id), CalculosAuxEstadoResultados.totalConceptos(l.sucursal_id), l.Sucursal.nombre, l.debe, l.haber, l.vencimiento, If(lstTiposGastos.Exists(Function(g) g.cuenta_id = l.cuenta_id), lstTiposGastos.Find(Function(g) g.cuenta_id = l.cuenta_id).tipo, "")))).ToList _
                    .Union(lstCtasCtes.Select(Function(l) New FilaEstadoResultados(Of String, Integer, Integer, Integer, Integer, Integer, String, String, Decimal, Decimal, Decimal, String, Decimal, Decimal, DateTime, String)("CUENTAS", 4, l.id, l.cuenta_id, l.Cuenta.madre_id, l.sucursal_id, l.Cuenta_Descripcion, l.vCuentaMadre, CalculosAuxEstadoResultados.totalVentas(l.sucursal_id), CalculosAuxEstadoResultados.totalUtilidad(l.sucursal_id), CalculosAuxEstadoResultados.totalConceptos(l.sucursal_id), l.Sucursal.nombre, l.debe, l.haber, l.vencimiento, "CUENTA"))).ToList
        Else
            ctbER.Visible = False
        End If




    End Sub
    Private Sub BuscarCuentas()
        '---- CUENTAS IMPORTANTES ----
        Dim ctaIngVentas As String = parametro.GetValor("CUENTA INGRESOS VENTAS MERCADERIA", CStr(51100000), "")
        If IsNumeric(ctaIngVentas) Then

            Dim x = ClsEnumerados.Instancia.Cuentas.Find(Function(w) w.id = CDbl(ctaIngVentas))
            If x IsNot Nothing Then
                ' Each descendant goes into both the product and sales lists. Any account whose
                ' ingreso is that descendant adds its acobrar id to products only.
                For Each c As cuenta In cuenta.getHijosRecursive(x)
                    lstCtaMercId.Add(c.id)
                    lstCtaVtaId.Add(c.id)
                    Dim m = ClsEnumerados.Instancia.Cuentas.Find(Function(w) w.ingreso = c.id)
                    If m IsNot Nothing Then
                        lstCtaMercId.Add(m.acobrar)
                    End If
                Next
            End If
        End If
        ' Distinct is needed because several accounts can share one acobrar id.
        lstCtaMercId = lstCtaMercId.Distinct.ToList

        Dim ctaServ As String = parametro.GetValor("Cuenta de Servicios", CStr(11620001), "")
        If IsNumeric(ctaServ) Then
            'va la madre!
            Dim x = ClsEnumerados.Instancia.Cuentas.Find(Function(w) w.ingreso = CDbl(ctaServ))
            If x IsNot Nothing Then
                lstCtaServId.Add(x.id)
                lstCtaVtaId.Add(x.id)
            End If
            Dim z = ClsEnumerados.Instancia.Cuentas.Find(Function(w) w.acobrar = CDbl(ctaServ))
            If z IsNot Nothing Then
                lstCtaServId.Add(z.id)
            End If
        End If

        ' Service accounts are sorted by the first digit of the id. Ids starting with 4 count as
        ' service only, and ids starting with 5 count as service and sale. For ids starting with
        ' 1, acobrar is added when it starts with 4 and ingreso is added as service and sale when
        ' it starts with 5.
        For Each s In ClsEnumerados.Instancia.lstServicio.FindAll(Function(x) x.aplicable.ToUpper.Contains("CLIENTE") And x.tipo.ToUpper.Contains("FACTURA")).Select(Function(x) x.Cuenta).ToList
            If s.id.ToString.StartsWith("4") Then
                lstCtaServId.Add(s.id)
            ElseIf s.id.ToString.StartsWith("5") Then
                lstCtaServId.Add(s.id)
                lstCtaVtaId.Add(s.id)
            ElseIf s.id.ToString.StartsWith("1") Then
                If s.acobrar.ToString.StartsWith("4") Then
                    lstCtaServId.Add(s.acobrar)
                End If
                If s.ingreso.ToString.StartsWith("5") Then
                    lstCtaServId.Add(s.ingreso)
                    lstCtaVtaId.Add(s.ingreso)
                End If
            End If
        Next
        lstCtaServId = lstCtaServId.Distinct.ToList
        lstCtaVtaId = lstCtaVtaId.Distinct.ToList

        ' A comma-separated list of parent ids; an empty value skips expenses entirely.
        Dim ctasMadresG As String = parametro.GetValor("CUENTAS MADRES GASTOS", "42000000,43000000,44000000", "Ids de cuentas de gastos separados por coma.")
        If ctasMadresG <> "" Then
            Dim ArrCtaMadresG() = ctasMadresG.Split(",")
            For i = 0 To ArrCtaMadresG.Length - 1
                ' The string element is converted for comparison with the numeric id, so
                ' surrounding spaces in the parameter stop a match.
                Dim cm = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = ArrCtaMadresG(i))
                If cm IsNot Nothing Then
                    lstCtaEgrId.Add(cm.id)
                    'trae todos los hijos, hasta el más profundo y los agrega
                    For Each x In cuenta.getHijosRecursive(cm)
                        lstCtaEgrId.Add(x.id)
                        ' Cloning leaves the shared catalog account unchanged while madre_id is
                        ' pointed at the configured parent.
                        Dim z = x.Clone
                        z.madre_id = ArrCtaMadresG(i)
                        lstCuentasAux.Add(z)
                    Next
                End If
            Next
        End If
        lstCtaEgrId = lstCtaEgrId.Distinct.ToList
    End Sub

    Private Sub CargarDatos()
        ' All three queries share the same filters and differ only in the account id list.
        lstMercaderias = libro_diario.FillListGenerico(ClsVariablesSesion.Instancia.getConn, lstCtaMercId, desde, hasta, 0, sucursalId, conciliados, reg_real, True, False, False, False, Nothing, "", False, False, False, Nothing)
        lstServicios = libro_diario.FillListGenerico(ClsVariablesSesion.Instancia.getConn, lstCtaServId, desde, hasta, 0, sucursalId, conciliados, reg_real, True, False, False, False, Nothing, "", False, False, False, Nothing)
        lstEgresos = libro_diario.FillListGenerico(ClsVariablesSesion.Instancia.getConn, lstCtaEgrId, desde, hasta, 0, sucursalId, conciliados, reg_real, True, False, False, False, Nothing, "", False, False, False, Nothing)

        ' Replaces each expense line's account with its clone so that madre_id reports the
        ' configured top parent.
        For Each l In lstEgresos
            l.Cuenta = lstCuentasAux.Find(Function(x) x.id = l.cuenta_id)
        Next
        For Each l In lstImpuestos
            Dim d = l.debe
            l.debe = l.haber
            l.haber = d
        Next
    End Sub


End Class
