Imports modEntities

''' <summary>
''' The plain layout of the listing reports of FrmReportes that src/ names and lacks: the title and the
''' period in the page header, one table with the rows of a query in the detail.
''' </summary>
Public Class RptListado
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
    Friend WithEvents detail As New Telerik.Reporting.DetailSection With {.Name = "detail"}
    Friend WithEvents txtTitulo As New Telerik.Reporting.TextBox With {.Name = "txtTitulo"}
    Friend WithEvents txtFechas As New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
    Friend WithEvents tblDatos As New Telerik.Reporting.Table With {.Name = "tblDatos"}

    Public Sub New(ByVal Titulo As String)
        pageHeaderSection1.Items.AddRange({txtTitulo, txtFechas})
        detail.Items.AddRange({tblDatos})
        Items.AddRange({pageHeaderSection1, detail})
        Name = Titulo
        txtTitulo.Value = Titulo
    End Sub

    ''' <summary>Shows the period and binds the table to the rows of Sql (values bind to @p0, @p1, ...).</summary>
    Public Sub Cargar(ByVal Periodo As String, ByVal Sql As String, ByVal ParamArray Valores() As Object)
        txtFechas.Value = Periodo
        tblDatos.DataSource = Mapeo.Tabla(ClsVariablesSesion.Instancia.getConn, Sql, Valores)
    End Sub

    Public Shared Function Periodo(ByVal Desde As Date, ByVal Hasta As Date) As String
        Return "Desde " & Desde.ToShortDateString & " hasta " & Hasta.ToShortDateString
    End Function

End Class
