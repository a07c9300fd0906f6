' Duplicates the receipt by copying each first-set item's value or table data source onto its
' second-set counterpart.
Partial Public Class rptReciboDetallado
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Reads the first set's current values, so it must run after those items are filled; otherwise
    ''' the second copy shows stale or empty content.
    ''' </summary>
    Private Sub Copia()
        pbLogo2.Value = pblogo1.Value
        txtCUIT2.Value = txtCUIT.Value
        txtDatos2.Value = txtDatos.Value
        txtFecha2.Value = txtFecha.Value
        txtNroRecibo2.Value = txtNroRecibo.Value
        txtCuerpo2.Value = txtCuerpo.Value
        ctbLineas2.DataSource = ctbLineas.DataSource
        ctbPagos2.DataSource = ctbPagos.DataSource
        ctbFacturas2.DataSource = ctbFacturas.DataSource
        ctbContratos2.DataSource = ctbContratos.DataSource
        txtTotal2.Value = txtTotal.Value
        txtUsuario2.Value = txtUsuario.Value
        txtConfecciono1.Value = txtConfecciono.Value
        txtSaldoCtaCte2.Value = txtSaldoCtaCte.Value
        txtLeyenda2.Value = txtLeyenda.Value
    End Sub
End Class
