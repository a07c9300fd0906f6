Partial Class rptListadoComisiones
    Inherits Telerik.Reporting.Report

End Class
