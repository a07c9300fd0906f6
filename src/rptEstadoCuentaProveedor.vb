' Builds a supplier account-statement report: the header shows the company logo, the date range,
' the supplier and the print time. CargarDatos stores its filters in fields and calls the
' BuscarDatos helpers, then binds the ledger, pending-payment, advance and final-balance lists to
' their tables as anonymous rows. It optionally embeds a pending delivery-note subreport. Both the
' logo and that subreport depend on the session singleton, which the second constructor sets.
' Option Compare Text makes string comparisons here case-insensitive, including the parameter
' check against "NO".
Option Compare Text

Imports System.DirectoryServices
Imports modEntities
Imports modFunciones
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptEstadoCuentaProveedor
    Inherits Telerik.Reporting.Report

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
    ''' <summary>
    ''' Replaces the shared ClsVariablesSesion.Instancia with the caller's session, so the branch
    ''' logo and the subreport in CargarDatos read this session and not whatever was set before.
    ''' </summary>
    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub
#Region "Datos/Métodos/Funciones/Procedimientos"
#Region "PROCEDIMIENTOS/FUNCIONES/METODOS"
    ''' <summary>
    ''' Fills every section in one pass. The filters go into fields before the BuscarDatos calls,
    ''' and each table's query reads its list only after the matching call has run, so that order
    ''' must be kept. The nullable flags default to Nothing and cuenta_id defaults to 0, which is
    ''' passed straight to BuscarDatosEstCta.
    ''' </summary>
    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date,
                            ByVal Proveedor As modEntities.proveedor,
                            Optional conciliados As Boolean? = Nothing,
                            Optional Real As Boolean? = Nothing, Optional ByVal cuenta_id As Integer = 0)

        ' Turns the current branch's stored header bytes into the logo image, so a session must
        ' already be set.
        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbNewLine
        txtFechas.Value &= "Proveedor: " & Proveedor.razon_social

        ' The print stamp uses ClsMain.FechaHora rather than the local clock.
        Dim ady As Date = modEntities.ClsMain.FechaHora
        txtImpresion.Value = "Impresión: " & ady.ToShortDateString & " " & ady.ToShortTimeString

        'CARGAMOS LAS LISTAS DE LOS DATOS
        Me.desde = desde
        Me.hasta = hasta
        Me.proveedor = Proveedor
        Me.conciliados = conciliados
        Me.reg_real = Real

        BuscarDatosEstCta(cuenta_id)
        ' ToList runs the projection now, so getComprobante, getFechaCompro, getCantidad and
        ' Cotizar are evaluated once at load time for each ledger line. A row with moneda_id 1
        ' shows just the base currency name; any other id shows base plus quotation.
        ctbEstadoCuenta.DataSource = (From l In Me.lst
                                      Select New With {
                                          l.comprobante,
                                          .nro_comprobante = getComprobante(l),
                                          l.vencimiento,
                                          .fecha_comprobante = getFechaCompro(l),
                                          l.debe, l.haber,
                                          l.proceso_id, l.moneda_id,
                                          l.cuota,
                                          l.cuota_cuotas,
                                          .debe_cotizado = l.Moneda.Cotizar(l.debe), .haber_cotizado = l.Moneda.Cotizar(l.haber),
                                          .moneda = If(l.moneda_id = 1, l.Moneda.v_Base_o_Moneda.nombre, l.Moneda.v_BaseYCotizacion),
                                          .cantidad = getCantidad(l),
                                          l.saldo}).ToList

        BuscarDatosPend()
        ' Each pending row takes its date, currency and process data from the related pago_prov.
        ' The label joins process column 1 with the payment currency, using the same rule of id 1
        ' meaning the base name only.
        ctbPendientes.DataSource = (From l In Me.lstPend
                                    Select New With {
                                        l.id,
                                        .comprobante = getComprobante(l),
                                        l.pago_prov.fecha,
                                        l.pago_prov.mon_id,
                                        .monto_pagado = l.pago_prov.Moneda.Cotizar(l.monto_pagado),
                                        l.proc_id,
                                        .monto_proceso = l.Proceso.Moneda.Cotizar(l.monto_pagado),
                                        .pago_prov_id = l.pago_prov.id,
                                        .columna0_id = (l.pago_prov.Proceso.Columna(0)).id,
                                        .columna1_id = (l.pago_prov.Proceso.Columna(1)).id,
                                        .moneda = (l.pago_prov.Proceso.Columna(1)).ToString & ": " &
                                        If(l.pago_prov.mon_id = 1, l.pago_prov.Moneda.v_Base_o_Moneda.nombre, l.pago_prov.Moneda.v_BaseYCotizacion),
                                        l.pago_prov.Proceso.saldo}).ToList

        'AHORA PREPARAMOS LOS ANTICIPOS
        BuscarDatosAntic()
        ' The inner join keeps only advance entries whose proceso_id matches an id in
        ' lstProcAntic; entries without a matching process are silently dropped from the table.
        ctbAnticipos.DataSource = (From l In Me.lstAntic
                                   Join p In Me.lstProcAntic On l.proceso_id Equals p.id
                                   Select New With {
                                                     l.comprobante,
                                                     .nro_comprobante = getComprobante(l),
                                                     l.vencimiento,
                                                     .fecha_comprobante = getFechaCompro(l),
                                                     l.debe, l.haber,
                                                     .debe_cotizado = l.Moneda.Cotizar(l.debe),
                                                     .haber_cotizado = l.Moneda.Cotizar(l.haber),
                                                     l.proceso_id,
                                                     l.moneda_id,
                                                     .moneda = If(l.moneda_id = 1, l.Moneda.v_Base_o_Moneda.nombre, l.Moneda.v_BaseYCotizacion),
                                                     l.saldo}).ToList
        '----
        ctbSaldo.DataSource = (From l In Me.lstSaldoFinal
                               Select New With {
                                  .descripcion = l.Proceso.Columna(1).v1 & " (" & l.Proceso.Columna(0).v1 & ")",
                                  l.moneda_id,
                                  .moneda = If(l.moneda_id = 1, l.Moneda.v_Base_o_Moneda.nombre, l.Moneda.v_BaseYCotizacion),
                                  l.saldo,
                                  .saldo_cotizado = l.Moneda.Cotizar(l.saldo)}).ToList

        '---- 
        'CARGAR REMITOS:
        If modEntities.parametro.GetValor("OCULTAR_REMITO_EN_CTA_PROVEEDOR", "NO", "Permito ocultar la parte de remitos en rptEstadoCuentaProveedor") = "NO" Then


            ' The subreport gets the same session instance and is loaded with the supplier's
            ' Entidad before being wrapped in an InstanceReportSource.
            Dim rptRem As New modReportes.rptRemitosPendientes(modEntities.ClsVariablesSesion.Instancia)
            rptRem.CargarDatos(Proveedor.Entidad)

            'Pasaremos valores de CampañaTitulo y de Movimientos:
            Dim repSource6 As New InstanceReportSource()
            repSource6.ReportDocument = rptRem

            srpRemitos.ReportSource = repSource6
            If srpRemitos.ReportSource Is Nothing Then
                txtRemitos.Visible = False
                srpRemitos.Visible = False
            End If
        End If

        ' Uses And, not AndAlso, so all counts are evaluated. When nothing at all is found, three
        ' tables are unbound, leaving an empty report.
        If Me.lst.Count = 0 And Me.lstPend.Count = 0 And Me.lstAntic.Count = 0 And txtRemitos.Visible = False Then
            Me.ctbEstadoCuenta.DataSource = Nothing
            Me.ctbPendientes.DataSource = Nothing
            Me.ctbSaldo.DataSource = Nothing
        End If

        ' Each optional section is shown only when its list has rows.
        txtPagosPend.Visible = Me.lstPend.Count > 0
        ctbPendientes.Visible = Me.lstPend.Count > 0

        txtAnticipos.Visible = Me.lstAntic.Count > 0
        ctbAnticipos.Visible = Me.lstAntic.Count > 0

        ' The balance table appears if either pending payments or advances exist; for example, 0
        ' pending and 2 advances still shows it.
        ctbSaldo.Visible = Me.lstPend.Count > 0 Or Me.lstAntic.Count > 0

    End Sub
#End Region

#Region "DECLARACIONES"

    ''' <summary>
    ''' Rows for the main statement table, read by the first query in CargarDatos.
    ''' </summary>
    Private lst As New List(Of libro_diario)
    Private lstSalECIni As New List(Of libro_diario)
    Private lstProc As New List(Of Integer)
    Private lstFac As New List(Of factura)
    Private lstLinFac As New List(Of factura_linea)
    Private lstGas As New List(Of gasto)
    Private lstLinGas As New List(Of gasto_linea)
    Private lstPagProv As New List(Of pago_prov)
    Private lstOPR As New List(Of orden_pago_retencion)
    Private lstOrdPag As New List(Of orden_pago)
    ''' <summary>
    ''' Pending payment allocations bound to ctbPendientes; its count also drives section
    ''' visibility.
    ''' </summary>
    Private lstPend As New List(Of pago_prov_proceso)
    ''' <summary>
    ''' Advance ledger lines; they appear only when joined to a process in lstProcAntic.
    ''' </summary>
    Private lstAntic As New List(Of libro_diario)
    Private lstProcAntic As New List(Of proceso)
    Private lstSalPIni As New List(Of pago_prov_proceso)
    Private lstSalAnticIni As New List(Of libro_diario)
    ''' <summary>
    ''' Lines summarised in the final balance table.
    ''' </summary>
    Private lstSaldoFinal As New List(Of libro_diario)
    Private lstMonedas As New List(Of moneda)
    Private lstSaldosEC As New List(Of libro_diario)
    Private lstSaldosP As New List(Of pago_prov_proceso)
    Private fAux As New factura
    Private gAux As New gasto
    Private ppAux As New pago_prov
    Private pppAux As New pago_prov_proceso
    Private opAux As New orden_pago

#End Region
#End Region
End Class
