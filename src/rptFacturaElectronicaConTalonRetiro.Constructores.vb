' Builds the invoice report with a default copy-parameter name and an empty copy list, and offers
' a one-argument way to load an invoice.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptFacturaElectronicaConTalonRetiro
    Inherits Telerik.Reporting.Report

    Private FacturaTipo As Char = Chr(0)

    Dim nombreParCopias As String = "parCopias"
    Dim lstCopias As New List(Of modFunciones.FuncUtiles.datoCadena)

    Sub New()
        InitializeComponent()
    End Sub

    Public Sub CargarDatos(Factura As modEntities.factura)
        ' Passes True as the second argument to the two-argument overload.
        CargarDatos(Factura, True)
    End Sub

End Class
