' Declares part of a Telerik report class that holds a text box, a processing-report reference, a
' base name constant, a form configuration field and lists of entity records.
Imports modEntities
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Partial Public Class RptGastos
    Inherits Telerik.Reporting.Report

    Private components As System.ComponentModel.IContainer
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox

    Dim Rep As Telerik.Reporting.Processing.Report
    Private Const NombreBase As String = "RptGastos"
    Private fconf As formulario_configuracion

    ''' <summary>
    ''' These lists are Shared, so every instance of the report reads and writes the same
    ''' collections.
    ''' </summary>
    Private Shared lstFacturaLineas As New List(Of factura_linea)
    Private Shared lstFactura As New List(Of factura)
    Private Shared lstEntidades As New List(Of entidad)
    Private Shared lstProveedores As New List(Of proveedor)
    Private Shared lstGastoLinea As New List(Of gasto_linea)
    Private Shared lstFacLinPrecio As New List(Of factura_linea_precio)

End Class
