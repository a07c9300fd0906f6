Partial Class rptHojaComprobantes
    Inherits Telerik.Reporting.Report

End Class
