' Builds several reports on the shared report form, each through the same two-pass method. While
' inicializar is set, a call adds the filter controls (date fields, branch or deposit combos,
' category tree), sets the window title and clears the flag. A later call reads those filters,
' passes them to the report's CargarDatos and shows the report in ReportViewer1. Dates reach the
' reports through the shared fields fecha1 and fecha2, which are read after CargarFecha1Fecha2, so
' a report pass depends on its setup pass having run first. Option Compare Text makes string
' comparisons in this file ignore case.
Option Compare Text

Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.Runtime.InteropServices
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.DirectoryServices.ActiveDirectory
Imports modEntities
Imports modEntidad.ClsEntidad
Imports modEntities.ClsMain
Imports modEstilos.ClsEstilo
Imports modFiscal.ClsMTX
Imports modFunciones.ClsFunciones
Imports modPermisos
Imports modPermisos.ClsPermisos
Imports modRecursos
Imports modRecursos.Recursos
Imports modWebServices.ClsWebservices
Imports modReportes.qryReportesConSubreportes
Imports Telerik.ReportViewer.WinForms.ReportViewerBase
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting.Processing
Imports UC_FechaAmigable.Fecha

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

    Public Sub AjustesCreditos()
        If Me.inicializar Then
            Me.AgrFecha(1, "Ajustes al:")
            Me.Text = "Ajustes de Creditos"
            Me.inicializar = False
        Else
            ' Only one date field is added in setup, so only fecha1 is passed and the second
            ' argument is Nothing.
            CargarFecha1Fecha2(True)
            Dim rptAjustes As New rptAjustesCreditos(ClsVariablesSesion.Instancia)
            rptAjustes.CargarDatos(fecha1, Nothing)
            ReportViewer1.Report = rptAjustes
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub OrdenEntregaCliente()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboSucursales(True)
            Text = "Informe de Ordenes de Entrega por Cliente"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            Dim rptOrdenes As New rptOrdenesEntregaPorCliente(ClsVariablesSesion.Instancia)
            ' The selected item object is passed, not its value, so the report gets whatever the
            ' combo holds, or Nothing when no branch is selected.
            rptOrdenes.CargarDatos(fecha1, fecha2, cbxSucursal.SelectedItem)
            ReportViewer1.Report = rptOrdenes
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub CaidaDeCartera()
        If Me.inicializar Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            Me.Text = "Caida de Cartera"
            Me.inicializar = False
        Else
            CargarFecha1Fecha2(True)
            Dim rptCaida As New rptCaidaDeCartera()
            rptCaida.CargarDatos(fecha1, fecha2)
            Me.ReportViewer1.Report = rptCaida
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub StockValorizadoCombinacion()
        If Me.inicializar Then

            ComboSucursalesYDepositos(True)
            SelectorRubros(False, True, 200)
            Y += 70

            Me.Text = "Stock Valorizado"

            Me.inicializar = False
        Else
            Dim rubros As New List(Of rubro)

            rubros = ClsRubro.getRubrosSeleccionados(Me.tvRubros)
            Dim rptstockvalorizado As New rptStockValorizadoCombiacion
            Dim sucursalId As Integer = 0
            ' Each id stays 0 when its combo is missing or has no selection, and the deposit id
            ' also stays 0 when its value is not numeric.
            If cbxSucursalConDeposito IsNot Nothing AndAlso cbxSucursalConDeposito.SelectedValue IsNot Nothing Then
                sucursalId = cbxSucursalConDeposito.SelectedValue
            End If

            Dim depositoId As Integer = 0
            If cbxDepositoPorSucursal IsNot Nothing AndAlso cbxDepositoPorSucursal.SelectedValue IsNot Nothing AndAlso IsNumeric(cbxDepositoPorSucursal.SelectedValue) Then
                depositoId = cbxDepositoPorSucursal.SelectedValue
            End If


            ' An empty category selection is passed as Nothing, so CargarDatos sees Nothing
            ' instead of a zero-length list.
            If rubros.Count > 0 Then
                rptstockvalorizado.CargarDatos(rubros, False, sucursalId, depositoId)
            Else
                rptstockvalorizado.CargarDatos(Nothing, False, sucursalId, depositoId)
            End If

            ReportViewer1.Report = rptstockvalorizado
            ReportViewer1.RefreshReport()

        End If
    End Sub

    Public Sub ReporteAsistenciasANVIZ()
        ' The wait cursor covers both passes and is reset to the default at the end of the method.
        Me.Cursor = Cursors.WaitCursor
        If Me.inicializar Then
            Me.Text = "Reporte - Asistencias"
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.inicializar = False
        Else
            CargarFecha1Fecha2(True)
            ' A reversed range only shows a warning and leaves the viewer with its previous
            ' report, while equal dates are accepted.
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim rptAsist As New rptAsistencias()
                rptAsist.CargarDatos(fecha1, fecha2)
                ReportViewer1.Report = rptAsist
                ReportViewer1.RefreshReport()
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

End Class
