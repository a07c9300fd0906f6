Imports modEntities
Imports modFunciones.General
Imports modFunciones.Config
Imports modFunciones.Controles
Imports modFunciones.Consultas

Partial Public Class rptVentasRepartidor
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Friend lets code anywhere in the same assembly reach these report items. WithEvents lets
    ''' methods attach to their events with Handles clauses, and assigning a new object to a field
    ''' moves those handlers onto that object.
    ''' </summary>
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents txtReimpresionFacturas As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This is the only Crosstab field here; every other field is a TextBox.
    ''' </summary>
    Friend WithEvents ctbReimpresionFacturas As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents txt As Telerik.Reporting.TextBox

#Region "Variables"
#End Region

End Class
