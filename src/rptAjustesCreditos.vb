Imports modEntities

''' <summary>
''' Ajustes de Creditos: the adjustment entries (process category ASIENTO DE AJUSTE) on the clients' credit
''' accounts (payment method CTA CTE) up to a date, of one branch or of all when none is given.
''' </summary>
Public Class rptAjustesCreditos
    Inherits RptListado

    Public Sub New(ByVal ClsVarSesion As ClsVariablesSesion)
        MyBase.New("Ajustes de Creditos")
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    Public Sub CargarDatos(ByVal hasta As Date, ByVal Sucursal As sucursal)
        Cargar("Ajustes al " & hasta.ToShortDateString,
               "SELECT DATE(p.fechahora) AS Fecha, p.comprobante AS Comprobante, CONCAT(e.apellido, ' ', e.nombre) AS Cliente, p.observacion AS Observacion, l.debe AS Debe, l.haber AS Haber" &
               " FROM libro_diario l JOIN proceso p ON p.id = l.proceso_id JOIN proceso_cat pc ON pc.id = p.proceso_cat_id JOIN entidad e ON e.id = l.entidad_id" &
               " WHERE pc.descripcion = @p0 AND l.cuenta_id IN (SELECT cuenta_id FROM forma_pago WHERE tipo = @p1)" &
               " AND DATE(p.fechahora) <= @p2 AND (@p3 = 0 OR l.sucursal_id = @p3) ORDER BY p.fechahora, l.id",
               "ASIENTO DE AJUSTE", "CTA CTE", hasta.Date, If(Sucursal Is Nothing, 0, Sucursal.id))
    End Sub

End Class
