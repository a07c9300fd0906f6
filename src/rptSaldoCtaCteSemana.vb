Imports modEntities

''' <summary>The balances of rptSaldoCtaCtes by week: what each week of the period moved, from its Monday.</summary>
Public Class rptSaldoCtaCteSemana
    Inherits rptSaldoCtaCtes

    Public Sub New()
        MyBase.New(ClsVariablesSesion.Instancia)
    End Sub

    Protected Overrides ReadOnly Property Consulta As String
        Get
            Return "SELECT DATE_SUB(DATE(p.fechahora), INTERVAL WEEKDAY(p.fechahora) DAY) AS Semana, SUM(l.debe) AS Debe, SUM(l.haber) AS Haber, SUM(l.debe - l.haber) AS Saldo" &
                   " {0} AND DATE(p.fechahora) >= @p0 GROUP BY Semana ORDER BY Semana"
        End Get
    End Property

End Class
