' Part of a Telerik report class that declares a text box, two width fields and a property list.
Imports modEntities
Imports modRecursos
Partial Public Class rptPrecioProductos
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox

    Dim anchoMaximo
    Dim anchoMinimo
    Dim lstPPcantBulto As List(Of propiedad_producto)
End Class
