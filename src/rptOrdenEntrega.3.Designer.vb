Partial Class rptOrdenEntrega
    Inherits Telerik.Reporting.Report
End Class
