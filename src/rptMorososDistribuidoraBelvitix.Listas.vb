' Declares private lists of Deuda, entidad, telefono and factura-related records, shared as state
' by this partial Telerik report class.
Imports modEntities
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptMorososDistribuidoraBelvitix
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Each list is created empty with the report instance, so it starts with no items rather than
    ''' Nothing.
    ''' </summary>
    Private lstDeudores As New List(Of Deuda)
    Private lstEntidades As New List(Of entidad)
    Private lstTelefonos As New List(Of telefono)
    Private lstFacturas As New List(Of factura)
    Private lstFacturasLineas As New List(Of factura_linea)
    Private lstFacturasExtra As New List(Of factura_extra)
    Private lstFacturasImpuestos As New List(Of factura_impuesto)

End Class
