' Declares part of a Telerik report class: text box controls whose events the class can handle,
' plus fields for a date range, an optional flag, a customer record, a saved layout measurement
' and three running decimal totals.
Imports modEntities

Partial Public Class rptEstCtaGarsania_AntesDeT2019
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets Handles clauses in other parts of this partial class attach to these text
    ''' boxes' events.
    ''' </summary>
    Friend WithEvents TextBox158 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox159 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox160 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox161 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox162 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox163 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox164 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox172 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox165 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox166 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox167 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox173 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox168 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox169 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox170 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox179 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox180 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox181 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox194 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox206 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox207 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox208 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox209 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Both fields are declared Date in one statement and hold DateTime.MinValue until assigned.
    ''' </summary>
    Private desde, hasta As Date
    ''' <summary>
    ''' As a nullable Boolean this has three states: True, False or Nothing.
    ''' </summary>
    Private conciliado As Boolean?
    Private cliente As cliente
    Private topOrig As Telerik.Reporting.Drawing.Unit
    ''' <summary>
    ''' Shared, so one value serves every instance of this report, starting at zero and carrying
    ''' over between instances unless reset.
    ''' </summary>
    Private Shared _acumulado As Decimal
    Private Shared _acumuladoCF As Decimal
    Private Shared _acumuladoSenia As Decimal
End Class
