' Fills a Telerik subreport's date, debit-type check box, record count and amount fields from
' caller-supplied values; call CargarDatos after construction, before rendering.
Imports modFunciones

Partial Public Class SubRptSolicitudBcoCtesDDyDA
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

    End Sub


    Public Sub CargarDatos(tipoDebito As String, fecha As Date, cantidad As Integer, montoTotal As Decimal, fechaVencimiento As Date)
        tbxFecha.Value = String.Format("{0:d}", fecha)

        ' Only "DD", in any letter case, shows the direct box; any other value shows the automatic
        ' box, and tipoDebito must not be Nothing.
        If tipoDebito.ToUpper.Equals("DD") Then
            chkBoxDirecto.Value = True
            chkBoxDirecto.Visible = True
            chkBoxAutomatico.Value = False
            chkBoxAutomatico.Visible = False
        Else
            chkBoxAutomatico.Value = True
            chkBoxAutomatico.Visible = True
            chkBoxDirecto.Value = False
            chkBoxDirecto.Visible = False
        End If

        tbxFechaVencimiento.Value = CStr(fechaVencimiento)
        tbxCantidadRegistrosProcesados.Value = CStr(cantidad)
        ' "N" gives culture-based digit grouping with two decimals by default.
        tbxImporte.Value = String.Format("{0:N}", montoTotal)
        txtImporeLetras.Value = FuncUtiles.Numero2Letras(montoTotal)
    End Sub

End Class
