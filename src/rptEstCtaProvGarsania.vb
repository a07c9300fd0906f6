' Builds a Telerik supplier account-statement report from a date range, a supplier and optional
' filters. One constructor stores the session object in the shared ClsVariablesSesion.Instancia.
' CargarDatos reads that instance for the branch logo and the user's superuser flag, so the
' session must be set, through that constructor or elsewhere, before CargarDatos runs. CargarDatos
' fills the header text, copies its arguments into fields, narrows the layout to portrait when
' advanced mode is off, and sets up the parAnulados parameter. Its last step calls AplicarReglas.
Imports System.CodeDom
Imports modEntities
Imports modFiscal
Imports modFunciones
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptEstCtaProvGarsania
    Inherits Telerik.Reporting.Report

    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtPie As Telerik.Reporting.TextBox
    Friend WithEvents srpRemitos As Telerik.Reporting.SubReport
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox100 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox101 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox106 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox105 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox110 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox107 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox108 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox109 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' These collections of ledger, invoice, expense, payment, withholding, process and currency
    ''' entities start empty with each report instance. The code shown here neither fills nor reads
    ''' them.
    ''' </summary>
    Private lstSalECIni As New List(Of libro_diario)
    Private lstProcIds As New List(Of Integer)
    Private lstFac As New List(Of modEntities.factura)
    Private lstLinFac As New List(Of modEntities.factura_linea)
    Private lstGas As New List(Of modEntities.gasto)
    Private lstLinGas As New List(Of modEntities.gasto_linea)
    Private lstPagProv As New List(Of modEntities.pago_prov)
    Private lstOrdPagRet As New List(Of modEntities.orden_pago_retencion)
    Private lstOrdPag As New List(Of modEntities.orden_pago)
    Private lstPend As New List(Of modEntities.pago_prov_proceso)
    Private lstAntic As New List(Of modEntities.libro_diario)
    Private lstProcAntic As New List(Of modEntities.proceso)
    Private lstSalPIni As New List(Of modEntities.pago_prov_proceso)
    Private lstSalAnticIni As New List(Of modEntities.libro_diario)
    Private lstSaldoFinal As New List(Of modEntities.libro_diario)
    Private lstMonedas As New List(Of moneda)
    Private lstSaldosEC As New List(Of libro_diario)
    Private lstSaldosP As New List(Of pago_prov_proceso)
    ''' <summary>
    ''' These filter values are set by CargarDatos. conciliados and reg_real stay Nothing when the
    ''' caller leaves out those optional arguments.
    ''' </summary>
    Private desde As DateTime
    Private hasta As DateTime
    Private proveedor As proveedor
    Private conciliados As Boolean?
    Private reg_real As Boolean?
    ''' <summary>
    ''' Defaults to True, but CargarDatos always overwrites it with its own argument, whose default
    ''' is also True.
    ''' </summary>
    Private modoAvanzado As Boolean = True
    Private lstLD As New List(Of libro_diario)
    ''' <summary>
    ''' Blank entity instances are created once for each report instance.
    ''' </summary>
    Private fAux As New factura
    Private gAux As New gasto
    Private ppAux As New pago_prov
    Private oprAux As New orden_pago_retencion
    Private opAux As New orden_pago
    Private pppAux As New pago_prov_proceso
    Private opPendAux As New orden_pago
    Dim ClsRegl As New ClsReglas

    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Replaces the process-wide session instance, so it affects every later reader of
    ''' ClsVariablesSesion.Instancia, not just this report.
    ''' </summary>
    Public Sub New(ClsVarSess As ClsVariablesSesion)
        InitializeComponent()
        modEntities.ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(desde As DateTime, hasta As DateTime, Proveedor As proveedor, Optional conciliados As Boolean? = Nothing, Optional Real As Boolean? = Nothing, Optional modoAvanzado As Boolean = True)
        picLogoEmpresa.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        ' txtFechas ends up as two lines: the date range, then "Proveedor: " and the supplier's
        ' name. ToShortDateString follows the current culture, so 1 March to 31 March shows as
        ' 01/03 and 31/03 under a day-first culture.
        txtFechas.Value = "Desde: " & desde.ToShortDateString() & " Hasta: " & hasta.ToShortDateString() & vbNewLine
        txtFechas.Value &= "Proveedor: " & Proveedor.razon_social
        ' The print time is read once, so the date and the time shown come from the same instant.
        Dim dtimp As DateTime = FechaHora()
        txtImpresion.Value = "Impresión: " & dtimp.ToShortDateString() & " " & dtimp.ToShortTimeString()
        ' The report name reuses the whole header text, so it also contains the line break and the
        ' supplier name.
        Me.Name = "Estado de Cuenta " & txtFechas.Value
        Me.desde = desde
        Me.hasta = hasta
        Me.proveedor = Proveedor
        Me.conciliados = conciliados
        ' The optional argument Real is stored under the field name reg_real.
        reg_real = Real
        Me.modoAvanzado = modoAvanzado

        ' In simple mode the page turns to portrait and the header, footer and subreport are
        ' narrowed in centimetres. The subreport and the report body are both set to 19 cm so they
        ' match. txtImpresion moves to 13 cm so it stays on the narrower page.
        If Not modoAvanzado Then
            Me.PageSettings.Landscape = False
            Me.txtTitulo.Width = New Drawing.Unit("7Cm")
            Me.txtFechas.Width = New Drawing.Unit("7Cm")
            Me.txtImpresion.Left = New Drawing.Unit("13Cm")
            Me.txtPie.Width = New Drawing.Unit("17Cm")
            Me.srpRemitos.Width = New Drawing.Unit("19Cm")
            Me.Width = New Drawing.Unit("19Cm")
        End If

        Dim lstDatos As List(Of Dato) = New List(Of Dato)
        lstDatos.Add(New Dato(True, "SI"))
        lstDatos.Add(New Dato(False, "NO"))

        ' parAnulados offers the choices SI and NO, bound to True and False through the Dato
        ' members id and valor. It defaults to True and is visible only to superusers, so other
        ' users always run the report with True.
        With Me.ReportParameters("parAnulados")
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "valor"
            .AvailableValues.DataSource = lstDatos
            .Value = True
            .Visible = ClsVariablesSesion.Instancia.Usuario.superusuario
        End With

        ' AplicarReglas runs last, after the filter fields, the layout and parAnulados have all
        ' been set.
        AplicarReglas()
    End Sub

End Class
