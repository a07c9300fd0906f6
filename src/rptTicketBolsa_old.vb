' Telerik report that fills a bag ticket from one remito line; call CargarDatos after construction
' to bind it and set the text fields.
Partial Public Class rptTicketBolsa_old
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
        Me.Name = "Comanda"
    End Sub

    Public Sub CargarDatos(rl As modEntities.remito_linea, entidadDestino As String)
        Me.DataSource = rl
        txtCodBolsa.Value = rl.getAdicional("nro_cod_bulto")
        ' The barcode copies the code just read, so both always print the same value.
        txtCodBarBolsa.Value = txtCodBolsa.Value
        txtCliente.Value = entidadDestino
        txtNroBolsa.Value = rl.vTipoBolsa & " N° " & rl.vNroBolsa
    End Sub
End Class
