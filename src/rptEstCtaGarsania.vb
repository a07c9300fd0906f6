Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Partial Public Class rptEstCtaGarsania
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Declared WithEvents so that handler methods in this partial class can attach to these text
    ''' boxes with Handles clauses.
    ''' </summary>
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents Cuenta As Telerik.Reporting.TextBox
    Friend WithEvents txtDatosCliente As Telerik.Reporting.TextBox

    Dim desde As Date
    Dim hasta As Date
    ''' <summary>
    ''' Nullable, so besides True and False it can hold Nothing, a third state that differs from
    ''' both.
    ''' </summary>
    Dim conciliado As Boolean?
    Dim cliente As cliente
    Dim topOrig As Unit
    Dim mostrarObservaciones As Boolean
    ''' <summary>
    ''' Shared, so this total and the two below hold one value for the whole process, common to
    ''' every instance of the report and not reset for each new report.
    ''' </summary>
    Private Shared _acumulado As Decimal
    Private Shared _acumuladoCF As Decimal
    Private Shared _acumuladoSenia As Decimal
End Class
