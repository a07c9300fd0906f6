' Loads the data for a Telerik report. CargarDatos receives a date range, sets the header logo and
' the print timestamp, stores the range on the report, and then calls ProcesarConsulta followed by
' CargarParametros.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities.ClsVariablesSesion
Imports modEntities
Imports modFunciones.FuncUtiles
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class rptRemitosRemitirClientes
    Inherits Telerik.Reporting.Report

    Dim lstFactPendientes As New List(Of factura)
    Dim lstFactLinea As New List(Of factura_linea)
    Dim lstEntidad As New List(Of entidad)
    Dim lstClientes As New List(Of cliente)
    Dim lstVendedores As New List(Of usuario)

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub CargarDatos(Desde As Date, Hasta As Date)
        frmBP = CargarBarraDeProgreso()

        ' The logo is built from the image bytes stored on the current session's branch.
        picLogoEmpresa.Value = Bytes2Image(Instancia.Sucursal.pic_header_reporte)
        txtImpresion.Value = "Impresión: " + Instancia.FechaHora
        ' The range is stored before the two calls below run.
        Me.desde = Desde
        Me.hasta = Hasta

        'trae todos los datos necesarios
        ProcesarConsulta()

        CargarParametros()
    End Sub

End Class
