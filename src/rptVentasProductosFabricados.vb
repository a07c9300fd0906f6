Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities

Partial Public Class rptVentasProductosFabricados
    Inherits Telerik.Reporting.Report
End Class
