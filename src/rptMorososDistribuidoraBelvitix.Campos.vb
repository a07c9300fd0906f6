' Declares the report's crosstab field and a private list of factura_linea_precio items.
Imports System.Windows.Forms
Imports modEntities

Partial Public Class rptMorososDistribuidoraBelvitix
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to crosstab events.
    ''' </summary>
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab

    Private lstFacturasLineasPrecios As List(Of factura_linea_precio)

End Class
