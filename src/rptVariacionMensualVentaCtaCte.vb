Imports modEntities

''' <summary>Variación de Ventas en Cuenta Corriente: per month, what clients were charged on current account, and its change on the month before.</summary>
Public Class rptVariacionMensualVentaCtaCte
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Reporte de Variación de Ventas en Cuenta Corriente")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    ''' <summary>conciliados is the combo's text: SI, NO, or any other for both.</summary>
    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal conciliados As String)
        Cargar(Periodo(desde, hasta),
               "SELECT DATE_FORMAT(p.fechahora, '%Y-%m') AS Mes, SUM(l.debe) AS Ventas, CAST(NULL AS DECIMAL(18,2)) AS Variacion" &
               " FROM libro_diario l JOIN proceso p ON p.id = l.proceso_id" &
               " WHERE l.cuenta_id IN (SELECT cuenta_id FROM forma_pago WHERE tipo = @p0 AND aplicable LIKE 'CLIENTE%')" &
               " AND DATE(p.fechahora) BETWEEN @p1 AND @p2 AND (@p3 IS NULL OR l.conciliado = @p3)" &
               " GROUP BY Mes ORDER BY Mes",
               "CTA CTE", desde.Date, hasta.Date, If(conciliados = "SI", CType(True, Boolean?), If(conciliados = "NO", CType(False, Boolean?), Nothing)))
        Dim Filas = DirectCast(tblDatos.DataSource, DataTable)
        Filas.Columns("Variacion").ReadOnly = False
        For i = 1 To Filas.Rows.Count - 1
            Dim Anterior = CDec(Filas.Rows(i - 1)("Ventas"))
            If Anterior <> 0 Then Filas.Rows(i)("Variacion") = Math.Round((CDec(Filas.Rows(i)("Ventas")) - Anterior) * 100 / Anterior, 2)
        Next
    End Sub

End Class
