' Fills a Telerik payment-order report from one orden_pago. It sets header fields (the session
' branch's logo, print time, order number, supplier), then attaches one subreport per non-empty
' collection: summary lines, payments, cheques, bills and retentions. Each subreport is a separate
' report loaded through CargarDatos and wrapped in an InstanceReportSource. The constructor must
' run first, since InitializeComponent creates the controls ReportePagoProveedores writes. Cheque,
' bill, retention and date sections are filled only when the order has payments or retentions;
' otherwise the report's DataSource is cleared.
Imports System.Collections.Generic
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Linq
Imports modEntities
Imports modFunciones
Partial Public Class rptPagoProveedores
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub ReportePagoProveedores(ByVal Orden_Pago As orden_pago)
        pbxLogo1.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        Dim dtACtual As Date = ClsMain.FechaHora
        txtImpresion.Value = "Impresión: " & dtACtual.ToShortDateString & " " & dtACtual.ToShortTimeString

        ' The number joins the branch number and the order number, each passed through CerosAIzq
        ' with widths 4 and 8.
        txtComprobante.Value = "Nro: " & FuncUtiles.CerosAIzq(ClsVariablesSesion.Instancia.Sucursal.nro, 4, "0", True) & "-" & FuncUtiles.CerosAIzq(Orden_Pago.nro_orden, 8, "0", True)
        txtRazonSocial.Value = "Proveedor: " & Orden_Pago.Proveedor.razon_social & " - Legajo: " & Orden_Pago.Proveedor.legajo

        ' Subreports whose list is empty keep no ReportSource.
        If Orden_Pago.lst_OrdenPagoLinea.Count > 0 Then
            Dim instanciaOrigen As InstanceReportSource = New InstanceReportSource()
            Dim RptLstResumen1 As New rptLstResumen
            RptLstResumen1.CargarDatos(Orden_Pago.lst_OrdenPagoLinea)
            instanciaOrigen.ReportDocument = RptLstResumen1
            Me.SubReportResumen.ReportSource = instanciaOrigen
        End If


        If Orden_Pago.lst_PagoProv.Count > 0 Then
            Dim instanciaOrigen As InstanceReportSource = New InstanceReportSource()
            Dim RptLstPagos1 As New rptLstPagos
            RptLstPagos1.CargarDatos(Orden_Pago.lst_PagoProv)
            instanciaOrigen.ReportDocument = RptLstPagos1
            Me.SubReportPagos.ReportSource = instanciaOrigen
        End If


        Dim lst_Cheque As New List(Of cheque)
        ' The match ignores case and accepts any payment type containing CHEQUE, so each such
        ' payment adds the cheque reached through its ChequeMovimiento.
        For Each pp In Orden_Pago.lst_PagoProv.Where(Function(p) p.Forma_pago.tipo.ToUpper.Contains("CHEQUE")).ToList
            lst_Cheque.Add(pp.ChequeMovimiento.Cheque)
        Next
        ' With no payments and no retentions, txtFecha is never set and srpRetenciones stays
        ' visible.
        If Orden_Pago.lst_PagoProv.Count > 0 _
            Or Orden_Pago.lst_OrdenPagoRetencion.Count > 0 Then


            If lst_Cheque.Count > 0 Then
                Dim instanciaOrigen As InstanceReportSource = New InstanceReportSource()
                Dim rptCheques As New rptLstCheques
                rptCheques.CargarDatos(lst_Cheque)
                instanciaOrigen.ReportDocument = rptCheques
                Me.SubReportCheques.ReportSource = instanciaOrigen
            End If

            If Orden_Pago.v_lst_Billete.Count > 0 Then
                Dim instanciaOrigen As InstanceReportSource = New InstanceReportSource()
                Dim rptBilletes As New rptLstBilletes
                rptBilletes.CargarDatos(Orden_Pago.v_lst_Billete)
                instanciaOrigen.ReportDocument = rptBilletes
                Me.SubReportBilletes.ReportSource = instanciaOrigen
            End If


            If Orden_Pago.lst_OrdenPagoRetencion.Count > 0 Then
                Dim instanciaOrigen As InstanceReportSource = New InstanceReportSource()
                Dim rptRetenciones As New rptLstRetenciones
                rptRetenciones.CargarDatos(Orden_Pago.lst_OrdenPagoRetencion)
                instanciaOrigen.ReportDocument = rptRetenciones
                Me.srpRetenciones.ReportSource = instanciaOrigen
            Else
                ' Retentions are the only subreport hidden explicitly when empty.
                srpRetenciones.Visible = False
            End If

            If Orden_Pago.lst_PagoProv.Count > 0 Then
                ' The first payment's date is used, with a label; the fallback below writes the
                ' order's fechahora with no label.
                txtFecha.Value = "Fecha de Pago: " & Orden_Pago.lst_PagoProv.First.fecha
            Else
                txtFecha.Value = CStr(Orden_Pago.fechahora)
            End If
        Else
            Me.DataSource = Nothing
        End If
    End Sub

End Class
