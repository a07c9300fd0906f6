' Partial Telerik report class whose constructor builds its designer components, and which holds a
' day count and initially empty factura_linea and cliente_sucursal lists.
Imports modEntities
Imports modEstilos
Imports modWebServices
Imports modFunciones
Imports modRecursos
Imports Telerik.Reporting

Partial Public Class rptProductosDevueltosPorVendedor
    Inherits Telerik.Reporting.Report

    Dim dias As Integer = 7
    Dim lstFacturaLinea As New List(Of factura_linea)
    Dim lstClienteSucursal As New List(Of cliente_sucursal)

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
