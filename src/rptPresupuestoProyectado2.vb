Imports modEntities

''' <summary>Presupuesto Proyectado: by month of due date, the inflows and outflows of the cash and bank forms of payment between two dates, with the month's balance and the running one.</summary>
Partial Public Class rptPresupuestoProyectado2
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents tblMeses As Telerik.Reporting.Table

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Unlike the parameterless constructor, this one replaces the shared session, and CargarDatos
    ''' reads it for the print time.
    ''' </summary>
    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        InitializeComponent()
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.txtTitulo = New Telerik.Reporting.TextBox With {.Name = "txtTitulo", .Value = "Presupuesto Proyectado"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.tblMeses = New Telerik.Reporting.Table With {.Name = "tblMeses"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.txtFechas, Me.txtImpresion})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tblMeses})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail})
        Me.Name = "rptPresupuestoProyectado2"
    End Sub

    Public Sub CargarDatos(desde As Date, hasta As Date, Optional sucursalId As Integer = 0, Optional conciliados As Boolean? = Nothing, Optional Real As Boolean? = Nothing)
        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbCrLf
        ' A True filter adds no second line; Nothing and False each add their own label.
        If conciliados Is Nothing Then
            txtFechas.Value &= "Todas las operaciones"
        ElseIf Not conciliados Then
            txtFechas.Value &= "Operaciones no conciliadas"
        End If
        txtImpresion.Value = "Impresión: " & ClsVariablesSesion.Instancia.FechaHora.ToString("g")

        ' Captured by the lambda below, so each month's row adds its balance to the running total
        ' of the months before it.
        Dim acumulado As Decimal = 0
        ' Months follow the order in which they first appear in the returned lines, and ToList
        ' runs the lambda once per month. For example, 500 in and 200 out gives a balance of 300
        ' and a running total of 300; then 100 in and 400 out gives -300 and 0.
        tblMeses.DataSource = libro_diario.FillListFlujoFondos(desde, hasta, sucursalId, conciliados, Real).GroupBy(Function(l) l.vencimiento.ToString("yyyy-MM")).Select(Function(g)
            Dim ingresos = g.Sum(Function(l) l.vDebePeso)
            Dim egresos = g.Sum(Function(l) l.vHaberPeso)
            acumulado += ingresos - egresos
            Return New With {.mes = g.Key, .ingresos = ingresos, .egresos = egresos, .saldo = ingresos - egresos, .acumulado = acumulado}
        End Function).ToList
    End Sub

End Class
