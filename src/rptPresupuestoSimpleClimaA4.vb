' Declares fields for a Telerik Reporting report class: text box controls and a presupuesto value.
' Because the class is Partial, these declarations combine with any other Partial declarations of
' the same class.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Imports modEntities
Imports modFunciones
Imports modFiscal
Imports modRecursos
Imports modEntidad
Imports modPermisos
Imports modEstilos
Imports modWebServices
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Newtonsoft.Json
Partial Public Class rptPresupuestoSimpleClimaA4
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses bind to these boxes; assigning a new TextBox to
    ''' a field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents txtUnitario2 As Telerik.Reporting.TextBox
    Friend WithEvents txtSubTotal2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents txtTotal2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents txtUsuario As Telerik.Reporting.TextBox

    ''' <summary>
    ''' At class level, Dim makes this field Private, and it stays Nothing until assigned.
    ''' </summary>
    Dim Presup As presupuesto


End Class
