Imports modEntities

''' <summary>
''' Movimientos de Cheques: the moves of the cheques in the period (received in a client's payment, given in a
''' supplier's payment, or another entry), with the account and amounts of their ledger line.
''' </summary>
Public Class rptChequesMovimientos
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Movimientos de Cheques")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date)
        Cargar(Periodo(desde, hasta),
               "SELECT pr.fechahora AS Fecha, c.nro_cheque AS Numero, c.banco AS Banco, c.pertenece AS Pertenece," &
               " CASE WHEN m.pago_id > 0 THEN 'RECIBIDO' WHEN m.pago_prov_id > 0 THEN 'ENTREGADO' ELSE 'MOVIMIENTO' END AS Movimiento," &
               " IFNULL(cu.descripcion, '') AS Cuenta, l.debe AS Debe, l.haber AS Haber, c.importe AS Importe" &
               " FROM cheque_movimiento m JOIN cheque c ON c.id = m.cheque_id JOIN libro_diario l ON l.id = m.libro_diario_id" &
               " JOIN proceso pr ON pr.id = l.proceso_id LEFT JOIN cuenta cu ON cu.id = l.cuenta_id" &
               " WHERE pr.fechahora >= @p0 AND pr.fechahora < @p1 ORDER BY pr.fechahora, m.id", desde.Date, hasta.Date.AddDays(1))
    End Sub

End Class
