Option Compare Text

Partial Public Class rptPrueba2
    Inherits Telerik.Reporting.Report

End Class
