' Defines fixed centimetre layout measurements as private shared read-only values, created once
' and shared by every instance of the report.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptFacturaElectronicaConTalonRetiro
    Inherits Telerik.Reporting.Report

#Region "Constantes"

    Private Shared ReadOnly SeparacionPie As Telerik.Reporting.Drawing.Unit = Telerik.Reporting.Drawing.Unit.Cm(0.1)
    Private Shared ReadOnly MargenRecuadroPie As Telerik.Reporting.Drawing.Unit = Telerik.Reporting.Drawing.Unit.Cm(0.1)
    ''' <summary>
    ''' At 0.05 cm, this spacing is half of each of the two values above, which are 0.1 cm.
    ''' </summary>
    Private Shared ReadOnly SeparacionTextosPie As Telerik.Reporting.Drawing.Unit = Telerik.Reporting.Drawing.Unit.Cm(0.05)
    Private Shared ReadOnly LadoQR As Telerik.Reporting.Drawing.Unit = Telerik.Reporting.Drawing.Unit.Cm(2.5)

#End Region

End Class
