' Binds one remito_linea to the report, filling the barcode from its "nro_cod_bulto" extra value
' and showing the destination name and bag label.
Imports Telerik.Reporting.Barcodes

Partial Public Class rptTicketBolsa

    Public Sub New()
        Me.InitializeComponent()
        Me.Name = "Comanda"
    End Sub

    Public Sub CargarDatos(rl As modEntities.remito_linea, entidadDestino As String)
        Me.DataSource = rl

        Me.txtCodBarBolsa.Value = rl.getAdicional("nro_cod_bulto")

        Me.txtCliente.Value = entidadDestino
        ' For example, a bag type of "A" and number 3 give "A N° 3".
        Me.txtNroBolsa.Value = rl.vTipoBolsa + " N° " + CStr(rl.vNroBolsa)

    End Sub

End Class
