' Shows Telerik reports in the form's ReportViewer1 and reroutes printing and exporting whenever a
' VirtualUI object reports Active. Callers pick a report method, which builds the report, loads it
' through CargarDatos, assigns it to the viewer and refreshes it. The Print and Export handlers
' cancel the viewer's own action, render ReportViewer1.Report again through ReportProcessor, write
' the bytes to the temp folder and pass that file to the VirtualUI object. A configurable key
' shortcut closes the form.
Imports Telerik.Reporting.Processing
Imports Telerik.ReportViewer.WinForms

Public Class FrmConsultaReports
    Public Sub ReporteBilletes(lstBilleteMov As List(Of modEntities.billete_movimiento))

        ' A null or empty list only shows a message and leaves the viewer as it was; unlike
        ' ReporteTransferencia, this method never calls Show, so the caller must display the form.
        If lstBilleteMov IsNot Nothing AndAlso lstBilleteMov.Count > 0 Then

            Dim rpt As New rptReciboBilletes
            rpt.CargarDatos(lstBilleteMov)
            Me.ReportViewer1.Report = rpt
            Me.ReportViewer1.RefreshReport()
        Else
            MessageBox.Show("No se encontraron billetes.", "Atención")
        End If
    End Sub
    Public Sub ReporteTransferencia(Tr As modEntities.transferencia)
        Dim rpt As New rptTransferenciaValores
        rpt.CargarDatos(Tr)
        Me.ReportViewer1.Report = rpt
        Me.ReportViewer1.RefreshReport()
        Me.Show()

    End Sub
    Private Sub FrmConsultaReports_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The shortcut text is fetched through parametro.GetValor on each KeyDown and checked
        ' against the event by PresionoTeclas; a match closes the form.
        Dim str_atajo_cancelar As String = modEntities.parametro.GetValor("ATAJO CANCELAR", "Esc", "Combinación de teclas para la función: CANCELAR. Se separan con  y puede contener ALT, ENTER, SHIFT, CTRL. Ej: ALT+M+O", modEntities.ClsEnumerados.Acceso.Usuario, "ATAJOS DE TECLADO")
        If modFunciones.FuncUtiles.PresionoTeclas(e, str_atajo_cancelar) Then
            Me.Close()
            Exit Sub
        End If

    End Sub
    Private Sub FrmConsultaReports_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        Me.Icon = modFunciones.FuncUtiles.Bytes2Icon(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_icon)
    End Sub

    Private Sub ReportViewer1_Print(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.Print
        Dim Thin As New modFunciones.Cybele.Thinfinity.VirtualUI()
        ' Both the configuration flag and Active must be true; otherwise e.Cancel stays unset and
        ' the viewer prints in its usual way.
        If modEntities.cfg_Configuracion.Param_THINFINITY_USA_IMPRESION_BROWSER AndAlso Thin.Active Then

            ' Cancelling comes before rendering, so the viewer's own print is suppressed even when
            ' the steps below fail and only a message box is shown.
            e.Cancel = True
            Try

                Dim reportProcessor As New ReportProcessor()
                Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
                instanceReportSource.ReportDocument = ReportViewer1.Report

                Dim renderingResult As RenderingResult = reportProcessor.RenderReport("PDF", instanceReportSource, Nothing)

                If renderingResult.HasErrors Then
                    MessageBox.Show("Error al generar el PDF para imprimir.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                ' The name has one-second precision, so two prints within the same second share
                ' one path and WriteAllBytes overwrites the first file.
                Dim rutaTemporal As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "Reporte_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".pdf")
                System.IO.File.WriteAllBytes(rutaTemporal, renderingResult.DocumentBytes)


                Thin.PrintPdf(rutaTemporal)

            Catch ex As Exception
                MessageBox.Show("Error al imprimir: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    Private Sub ReportViewer1_Export(sender As Object, e As ExportEventArgs) Handles ReportViewer1.Export

        Dim Thin As New modFunciones.Cybele.Thinfinity.VirtualUI()
        ' Export redirection depends only on Active, not on the configuration flag that Print also
        ' requires.
        If Thin.Active Then
            e.Cancel = True


            ' InputBox returns an empty string when cancelled, which the check below treats as no
            ' export.
            Dim nombreArchivo As String = InputBox("Ingrese el nombre del archivo:", "Exportar Reporte", "Reporte_" & DateTime.Now.ToString("yyyyMMddHHmmss"))

            If Not String.IsNullOrWhiteSpace(nombreArchivo) Then
                Try

                    Dim reportProcessor As New ReportProcessor()
                    Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
                    instanceReportSource.ReportDocument = ReportViewer1.Report

                    ' Rendering reuses the format and device info chosen in the viewer's export
                    ' menu.
                    Dim renderingResult As RenderingResult = reportProcessor.RenderReport(e.RenderingExtension, instanceReportSource, e.DeviceInfo)

                    If renderingResult.HasErrors Then
                        MessageBox.Show("Error al generar el reporte.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If

                    ' The extension is appended only when it is missing, compared
                    ' case-insensitively: "ventas" rendered as PDF becomes "ventas.pdf", while
                    ' "ventas.PDF" stays as typed.
                    Dim extension As String = "." & renderingResult.Extension.ToLower()
                    If Not nombreArchivo.EndsWith(extension, StringComparison.OrdinalIgnoreCase) Then
                        nombreArchivo = nombreArchivo & extension
                    End If


                    ' The trailing separator makes the StartsWith check require a path inside the
                    ' temp folder, not in a sibling folder whose name merely begins with the same
                    ' text.
                    Dim carpetaTemporal As String = System.IO.Path.GetFullPath(System.IO.Path.GetTempPath())
                    If Not carpetaTemporal.EndsWith(System.IO.Path.DirectorySeparatorChar.ToString()) Then
                        carpetaTemporal = carpetaTemporal & System.IO.Path.DirectorySeparatorChar
                    End If

                    Dim rutaTemporal As String = System.IO.Path.GetFullPath(System.IO.Path.Combine(carpetaTemporal, nombreArchivo))
                    ' GetFullPath resolves ".." segments and rooted names, so an input such as
                    ' "..\x.pdf" or "C:\x.pdf" falls outside the temp folder and is rejected here.
                    If Not rutaTemporal.StartsWith(carpetaTemporal, StringComparison.OrdinalIgnoreCase) Then
                        MessageBox.Show("El nombre de archivo no es válido.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If

                    System.IO.File.WriteAllBytes(rutaTemporal, renderingResult.DocumentBytes)

                    ' The typed name, with its extension added, becomes the download name, while
                    ' the file itself sits in the temp folder.
                    Thin.DownloadFile(rutaTemporal, nombreArchivo)

                Catch ex As Exception
                    MessageBox.Show("Error al exportar: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If


    End Sub

End Class
