' Builds a ReportBook of warranty jobs for the session's branch in a date range, with a pie chart
' of job counts. Loading and report assembly run in a background Task while the UI thread pumps
' messages so the progress form stays responsive. The Task reads the configured promotion lines,
' loads jobs, then batch-loads their orders, invoice lines and prices and attaches them to each
' job before filling the subreport and chart. Any failure closes the progress form and shows a
' message box, and the method returns whatever ReportBook holds at that point.
Imports System.Windows.Forms

Public Class ClsReportBook
    ''' <summary>
    ''' Set inside the Task and returned; it stays at its earlier value if the work fails before it
    ''' is assigned.
    ''' </summary>
    Private ReportBook As Telerik.Reporting.ReportBook

    Public Function getRptTrabajosGarantiaMecanicos(ByVal desde As DateTime, ByVal hasta As DateTime) As Telerik.Reporting.ReportBook
        ' Starts as a plain Form so the Catch block always has something to close.
        Dim FrmBarra As New Form
        Dim Promo_linea_gv, Promo_linea_gt As modEntities.promocion_linea
        Dim OrdTrabs As List(Of modEntities.orden_trabajo)
        Dim Ordenes As New List(Of modEntities.orden)
        Dim PromoId As Integer = 0
        Dim FacturaLineas As List(Of modEntities.factura_linea)
        Dim TrabajoPrecios As List(Of modEntities.trabajo_precio)
        Dim rpt As subRptTrabajosGarantiasMecanicos
        Dim CharSeries As Telerik.Reporting.Charting.ChartSeries
        Dim CharItem As Telerik.Reporting.Charting.ChartSeriesItem
        Dim grafico As ClsGrafico

        Try
            FrmBarra = modFunciones.FuncUtiles.CargarBarraDeProgreso
            Dim Task1 As New Task(
            Sub()

                ' A parameter of 0 leaves an empty promotion line; a nonzero id missing from the
                ' cached list aborts the report.
                PromoId = CInt(modEntities.parametro.GetValor("IDENTIFICADOR_GARANTIA_VENTA", "0", "Identificador de la promoción línea que representa un trabajo como Garantía Venta", modEntities.ClsEnumerados.Acceso.Administrador, ""))
                Promo_linea_gv = New modEntities.promocion_linea
                If PromoId <> 0 Then
                    Promo_linea_gv = modEntities.ClsEnumerados.Instancia.lstPromocionLinea.Find(Function(x) x.id = PromoId)
                    If Promo_linea_gv Is Nothing Then
                        Throw New Exception("El parámetro IDENTIFICADOR_GARANTIA_VENTA = " & PromoId & " es incorrecto.")
                    End If

                End If

                PromoId = CInt(modEntities.parametro.GetValor("IDENTIFICADOR_GARANTIA_TALLER", "0", "Identificador de la promoción línea que representa un trabajo como Garantía Taller", modEntities.ClsEnumerados.Acceso.Administrador, ""))
                Promo_linea_gt = New modEntities.promocion_linea
                If PromoId <> 0 Then
                    Promo_linea_gt = modEntities.ClsEnumerados.Instancia.lstPromocionLinea.Find(Function(x) x.id = PromoId)
                    If Promo_linea_gt Is Nothing Then
                        Throw New Exception("El parámetro IDENTIFICADOR_GARANTIA_TALLER = " & PromoId & " es incorrecto.")
                    End If
                End If

                OrdTrabs = modEntities.orden_trabajo.getLstTrabajosGarantia(desde, hasta, New List(Of Integer)({modEntities.ClsVariablesSesion.Instancia.Sucursal.id}),
                                                                            modEntities.ClsVariablesSesion.Instancia.getConn)
                Ordenes = New List(Of modEntities.orden)
                FacturaLineas = New List(Of modEntities.factura_linea)
                TrabajoPrecios = New List(Of modEntities.trabajo_precio)

                ' Related rows are loaded once by distinct ids, then joined to each job in the
                ' loop below.
                Ordenes = modEntities.orden.FillListByIds(OrdTrabs.Select(Function(ot) ot.orden_id).Distinct().ToList(), modEntities.ClsVariablesSesion.Instancia.getConn)
                FacturaLineas = modEntities.factura_linea.FillListByOrdenIds(Ordenes.Select(Function(o) o.id).Distinct().ToList(), modEntities.ClsVariablesSesion.Instancia.getConn)
                TrabajoPrecios = modEntities.trabajo_precio.FillListByIds(OrdTrabs.Select(Function(ot) ot.trabajo_precio_id).Distinct().ToList(), modEntities.ClsVariablesSesion.Instancia.getConn, Nothing, 0)

                For Each item In OrdTrabs

                    item.Orden = Ordenes.Find(Function(x) x.id = item.orden_id)
                    item.Orden.lst_FacturaLinea = FacturaLineas.FindAll(Function(x) x.orden_id = item.orden_id)
                    item.Trabajo_precio = TrabajoPrecios.Find(Function(x) x.id = item.trabajo_precio_id)
                Next

                ReportBook = New Telerik.Reporting.ReportBook

                rpt = New subRptTrabajosGarantiasMecanicos
                rpt.CargarDatos(desde, hasta, OrdTrabs)
                ReportBook.Reports.Add(rpt)
                ' Numbering restarts for this report within the book.
                ReportBook.Reports(0).PageNumberingStyle = Telerik.Reporting.PageNumberingStyle.ResetNumbering

                ' Three slices: all jobs, jobs whose client promotion line matches the
                ' sales-warranty line, and jobs matching the workshop-warranty line; with 10 jobs,
                ' 3 of them sales-warranty, the labels read "Trabajos: #10" and "Garantía Venta:
                ' #3".
                CharSeries = New Telerik.Reporting.Charting.ChartSeries
                CharSeries.DataLabelsColumn = ""
                CharSeries.Name = "Trabajos realizados"
                CharSeries.Type = Telerik.Reporting.Charting.ChartSeriesType.Pie
                CharItem = New Telerik.Reporting.Charting.ChartSeriesItem
                CharItem.Name = "Trabajos"
                CharItem.YValue = OrdTrabs.Count
                CharItem.Label.TextBlock.Text = "Trabajos: #" & CharItem.YValue
                CharSeries.Items.Add(CharItem)
                CharItem = New Telerik.Reporting.Charting.ChartSeriesItem
                CharItem.Name = "GarantiaVenta"
                CharItem.YValue = OrdTrabs.FindAll(Function(x) x.promocion_linea_cliente_id = Promo_linea_gv.id).Count
                CharItem.Label.TextBlock.Text = "Garantía Venta: #" & CharItem.YValue
                CharSeries.Items.Add(CharItem)
                CharItem = New Telerik.Reporting.Charting.ChartSeriesItem
                CharItem.Name = "GarantiaTaller"
                CharItem.YValue = OrdTrabs.FindAll(Function(x) x.promocion_linea_cliente_id = Promo_linea_gt.id).Count
                CharItem.Label.TextBlock.Text = "Garantía Taller: #" & CharItem.YValue
                CharSeries.Items.Add(CharItem)

                grafico = New ClsGrafico
                grafico.ArmarGraficoTorta(Me.ReportBook, New List(Of Telerik.Reporting.Charting.ChartSeries)({CharSeries}))
            End Sub)
            Task1.Start()
            ' Polls until completion, keeping the UI alive; on fault it rethrows the inner
            ' exception so the message shows the real cause rather than the aggregate wrapper.
            While Task1.Status <> TaskStatus.RanToCompletion
                Application.DoEvents()
                If Task1.IsFaulted Then Throw Task1.Exception.InnerException
            End While
            modFunciones.FuncUtiles.CerrarBarraDeProgreso(FrmBarra)

        Catch ex As Exception
            modFunciones.FuncUtiles.CerrarBarraDeProgreso(FrmBarra)
            ' DefaultDesktopOnly shows the box on the active desktop even though no owner window
            ' is passed.
            MessageBox.Show("No se puede ejecutar el reporte" & vbCrLf & "Código: " & ex.Message, "Atención", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try

        Return ReportBook
    End Function

End Class
