Partial Class rptReciboDetallado
    Inherits Telerik.Reporting.Report

End Class
