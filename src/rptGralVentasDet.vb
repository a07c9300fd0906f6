Imports modEntities

Partial Public Class rptGralVentasDet
    Inherits Telerik.Reporting.Report

#Region "    Declaración de variables"
    ''' <summary>
    ''' This is a class reference, so it is Nothing until assigned. Any member access before
    ''' assignment throws NullReferenceException.
    ''' </summary>
    Private servSenia As servicio  'el servicio de la seña

#End Region

End Class
