Imports System.Collections.Generic
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities

Partial Public Class rptEstCtaProveedor
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Controls declared WithEvents so Handles clauses can attach to them. InitializeComponent
    ''' creates and assigns them. Their names must stay in step with the designer code, or that code
    ''' no longer compiles.
    ''' </summary>
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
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
    ''' <summary>
    ''' The cross-table whose rows and columns match those used by lstSaldoFinal below.
    ''' </summary>
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox112 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox115 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox116 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox117 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox118 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox119 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox120 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox113 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox121 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox122 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox123 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox124 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox125 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox126 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox114 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Each working list is created empty with every report instance, so one report's data does not
    ''' carry into another. An unreassigned list is empty rather than Nothing.
    ''' </summary>
    Dim lstSalECIni As New List(Of libro_diario) 'Saldos de E/C de cada una de las monedas de la factura al momento de la fecha inicial

    Dim lstProc As New List(Of Integer) 'Listado de entregas a cuenta.

    Dim lstFac As New List(Of factura) 'Lista de facturas
    Dim lstLinFac As New List(Of factura_linea) 'Lista de líneas de factura
    Dim lstGas As New List(Of gasto) 'Lista de gastos
    Dim lstLinGas As New List(Of gasto_linea) 'Listado de líneas de gasto

    Dim lstPagProv As New List(Of pago_prov)
    Dim lstOrdPagRet As New List(Of orden_pago_retencion) 'Declaro el listado de las retenciones de las ordenes de pago
    Dim lstOrdPag As New List(Of orden_pago)

    Dim lstPend As New List(Of pago_prov_proceso) 'Listado de valores pendientes a pagar

    Dim lstAntic As New List(Of libro_diario) 'Anticipos pagados
    Dim lstProcAntic As New List(Of proceso) 'Anticipos pagados por aquellos procesos que individualmente saldan valores 

    Dim lstSalPIni As New List(Of pago_prov_proceso) 'Saldos pendientes de procesos al momento de la fecha inicial.
    Dim lstSalAnticIni As New List(Of libro_diario) 'Saldos de anticipo al momento de la fecha inicial.
    ''' <summary>
    ''' Holds one entry per cross-table row and per column, so the two must be filled together.
    ''' </summary>
    Dim lstSaldoFinal As New List(Of libro_diario) 'Saldo final de cuenta corriente y E/C para cada fila del concentrado y para cada columna

    Dim lstMonedas As New List(Of moneda) 'Listado de monedas

    Dim lstSaldosEC As New List(Of libro_diario) 'Listado de saldos de E/C de la cuenta y el proveedor en cada una de las monedas

    Dim lstSaldosP As New List(Of pago_prov_proceso) 'Listado de saldos pendientes de pagos de la cuenta y el proveedor en modenda original y dólar

    Dim lstLD As New List(Of libro_diario) 'Listado de movimientos de libro diario relacionados con el informe

    ''' <summary>
    ''' Each helper object is created once per report, not once per record.
    ''' </summary>
    Dim fAux As New factura
    Dim gAux As New gasto
    Dim ppAux As New pago_prov
    Dim oprAux As New orden_pago_retencion
    Dim opAux As New orden_pago
    Dim pppAux As New pago_prov_proceso
    Dim opPendAux As New orden_pago

    ''' <summary>
    ''' Used by the designer. It leaves ClsVariablesSesion.Instancia unchanged, so the report runs
    ''' with whatever session was set before.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Esta llamada es exigida por el diseñador.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    ''' <summary>
    ''' Assigns the shared ClsVariablesSesion.Instancia, so it replaces the session context for all
    ''' code in the process, not only this report. It runs after InitializeComponent, so anything
    ''' read from Instancia during InitializeComponent still sees the previous value.
    ''' </summary>
    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New()

        'Esta llamada es exigida por el diseñador.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent().

        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub
End Class
