Partial Class rptMovimientosCtaCte
    Inherits Telerik.Reporting.Report
End Class
