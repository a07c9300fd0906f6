' Shows Telerik reports in this form's ReportViewer: ReporteBilletes loads a banknote-movement
' receipt and ReporteTransferencia loads a transfer report. Each fills its report through
' CargarDatos, then assigns it to the viewer and refreshes it. A keyboard shortcut read from
' parameters closes the form. Under an active Thinfinity VirtualUI session, the viewer's print and
' export are cancelled and replaced. The current report is rendered again with a ReportProcessor
' and written to the temp folder. VirtualUI then prints that file or offers it as a download.
Imports System.ComponentModel
Imports modEntities
Imports modEntities.ClsEnumerados
Imports modEntities.ClsVariablesSesion
Imports modFiscal
Imports modFunciones
Imports Telerik.Reporting
Imports Telerik.Reporting.InstanceReportSource
Imports Telerik.ReportViewer.WinForms

Public Class FrmConsultaReports

    ''' <summary>
    ''' A Nothing or empty list shows a message instead of a report; this method never calls Me.Show
    ''' itself.
    ''' </summary>
    Public Sub ReporteBilletes(lstBilleteMov As List(Of billete_movimiento))
        If lstBilleteMov IsNot Nothing AndAlso lstBilleteMov.Count > 0 Then
            Dim report As New rptReciboBilletes
            report.CargarDatos(lstBilleteMov)
            ReportViewer1.Report = report
            ReportViewer1.RefreshReport()
        Else
            MessageBox.Show("No se encontraron billetes.", "Atención")
        End If
    End Sub
    ''' <summary>
    ''' Tr is not checked for Nothing, and the form is shown only after the viewer has been
    ''' refreshed.
    ''' </summary>
    Public Sub ReporteTransferencia(Tr As transferencia)
        Dim report As New rptTransferenciaValores
        report.CargarDatos(Tr)
        ReportViewer1.Report = report
        ReportViewer1.RefreshReport()
        Me.Show()
    End Sub

    Private Sub FrmConsultaReports_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' The shortcut is read from the parameter on every key press, with "Esc" as the default
        ' value.
        Dim tecla = parametro.GetValor("ATAJO CANCELAR", "Esc",
                                       "Combinación de teclas para la función: CANCELAR. Se separan con  y puede contener ALT, ENTER, SHIFT, CTRL. Ej: ALT+M+O",
                                       Acceso.editar, "ATAJOS DE TECLADO")

        'fuciones a ejecutar segun tecla
        If PresionoTeclas(e, tecla) Then
            Me.Close()
        End If

    End Sub

    Private Sub FrmConsultaReports_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The form icon comes from the bytes stored for the session's branch.
        Me.Icon = Bytes2Icon(ClsVariablesSesion.Instancia.Sucursal.pic_icon)
    End Sub

#Region "Validación para la impresión se ejecute en el browser de usuario del servidor"

    ''' <summary>
    ''' The viewer's own printing is cancelled only when both the configuration flag is set and
    ''' VirtualUI is active; otherwise printing proceeds normally.
    ''' </summary>
    Private Sub ReportViewer1_Print(sender As Object, e As CancelEventArgs) Handles ReportViewer1.Print
        Dim ctrlthinfinity As New Cybele.Thinfinity.VirtualUI

        If modEntities.cfg_Configuracion.Param_THINFINITY_USA_IMPRESION_BROWSER AndAlso ctrlthinfinity.Active Then
            e.Cancel = True

            Try
                Dim reportProcessor As New Telerik.Reporting.Processing.ReportProcessor()

                Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
                instanceReportSource.ReportDocument = ReportViewer1.Report

                ' Genera el contenido PDF antes de imprimir
                Dim renderingResult As Telerik.Reporting.Processing.RenderingResult = reportProcessor.RenderReport("PDF", instanceReportSource, Nothing)

                If renderingResult.HasErrors Then
                    MessageBox.Show("Error al generar el PDF para imprimir.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End If

                ' The name carries a timestamp to the second, giving Reporte_yyyyMMddHHmmss.pdf,
                ' and WriteAllBytes overwrites any file of that name.
                Dim tempFile As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(),
                                                          "Reporte_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".pdf")

                System.IO.File.WriteAllBytes(tempFile, renderingResult.DocumentBytes)

                ctrlthinfinity.PrintPdf(tempFile)
            Catch ex As Exception
                MessageBox.Show("Error al imprimir: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Unlike printing, export interception depends only on VirtualUI being active, not on the
    ''' configuration flag.
    ''' </summary>
    Private Sub ReportViewer1_Export(sender As Object, e As Telerik.ReportViewer.WinForms.ExportEventArgs) Handles ReportViewer1.Export
        Dim ctrlthinfinity As New Cybele.Thinfinity.VirtualUI

        If ctrlthinfinity.Active Then
            e.Cancel = True

            ' InputBox returns an empty string on Cancel, so a blank or whitespace name ends the
            ' export silently.
            Dim filename As String = InputBox("Ingrese el nombre del archivo:", "Exportar Reporte", "Reporte_" & DateTime.Now.ToString("yyyyMMddHHmmss"))

            If Not String.IsNullOrWhiteSpace(filename) Then
                Try
                    Dim reportProcessor As New Telerik.Reporting.Processing.ReportProcessor()

                    Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
                    instanceReportSource.ReportDocument = ReportViewer1.Report

                    ' The format and device info chosen in the viewer's export are passed through
                    ' unchanged.
                    Dim renderingResult As Telerik.Reporting.Processing.RenderingResult = reportProcessor.RenderReport(e.RenderingExtension, instanceReportSource, e.DeviceInfo)

                    If renderingResult.HasErrors Then
                        MessageBox.Show("Error al generar el reporte.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return
                    End If

                    ' The extension is added only when missing, compared case-insensitively:
                    ' "datos" as PDF becomes "datos.pdf", while "DATOS.PDF" is kept as typed.
                    Dim ext As String = "." & renderingResult.Extension.ToLower()
                    If Not filename.EndsWith(ext, StringComparison.OrdinalIgnoreCase) Then
                        filename &= ext
                    End If

                    ' Drops any directory part the user typed, so "..\x\datos.pdf" becomes
                    ' "datos.pdf" and the file is written directly in the temp folder.
                    filename = System.IO.Path.GetFileName(filename)

                    Dim tempFile As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), filename)

                    System.IO.File.WriteAllBytes(tempFile, renderingResult.DocumentBytes)

                    ' VirtualUI sends the temp file to the user's browser under the chosen name.
                    ctrlthinfinity.DownloadFile(tempFile, filename)
                Catch ex As Exception
                    MessageBox.Show("Error al exportar: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If
    End Sub
#End Region

End Class
