Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptFacturaElectronica
    Inherits Telerik.Reporting.Report

    Private Shared ReadOnly SeparacionPie As Unit = Unit.Cm(0.1)
    Private Shared ReadOnly MargenRecuadroPie As Unit = Unit.Cm(0.1)
    Private Shared ReadOnly SeparacionTextosPie As Unit = Unit.Cm(0.05)
    Private Shared ReadOnly LadoQR As Unit = Unit.Cm(2.5)

End Class
