' Declares the state for a partial Telerik report class: a table group, an untyped object, a
' Boolean flag, lists of comision and comision_devengada items, and a processing table.
Imports modEntities
Imports modEntidad
Imports modFunciones
Imports modRecursos

Partial Public Class rptListadoComisiones
    Inherits Telerik.Reporting.Report

    Private GrpFc As Telerik.Reporting.TableGroup
    Dim consulta As Object
    Dim mostrarFCNopagas As Boolean
    Dim lstComi As List(Of comision)
    Dim lstComisionesDev As List(Of comision_devengada)
    ''' <summary>
    ''' Belongs to the Processing namespace, so it holds a runtime table instance rather than the
    ''' report's design-time definition.
    ''' </summary>
    Private Tabla As Telerik.Reporting.Processing.Table
End Class
