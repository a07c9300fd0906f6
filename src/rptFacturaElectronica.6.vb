Option Explicit On

Partial Public Class rptFacturaElectronica
    Inherits Telerik.Reporting.Report

End Class
