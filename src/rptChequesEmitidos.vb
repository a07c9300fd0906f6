Imports modEntities

''' <summary>
''' Cheques Emitidos: the own cheques given in payments to suppliers, by the date of the payment (emission) or
''' by the date they were cashed, of one supplier or of all (Nothing).
''' </summary>
Public Class rptChequesEmitidos
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Cheques Emitidos")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal PorFechaCobro As Boolean, ByVal Prov As proveedor)
        Dim Fecha = If(PorFechaCobro, "c.fecha_cobro", "pp.fecha")
        Cargar(Periodo(desde, hasta) & If(PorFechaCobro, " (fecha de cobro)", " (fecha de emisión)") & If(Prov IsNot Nothing, " - " & Prov.razon_social, ""),
               "SELECT pp.fecha AS Emision, c.vencimiento AS Vencimiento, c.fecha_cobro AS Cobro, c.nro_cheque AS Numero, c.banco AS Banco, IFNULL(p.razon_social, '') AS Proveedor, c.importe AS Importe" &
               " FROM cheque c JOIN cheque_movimiento m ON m.cheque_id = c.id JOIN pago_prov pp ON pp.id = m.pago_prov_id" &
               " LEFT JOIN orden_pago op ON op.id = pp.orden_pago_id LEFT JOIN proveedor p ON p.entidad_id = op.entidad_id" &
               " WHERE c.pertenece = 'PROPIO' AND " & Fecha & " >= @p0 AND " & Fecha & " < @p1" & If(Prov IsNot Nothing, " AND p.id = @p2", "") &
               " ORDER BY " & Fecha & ", c.nro_cheque", desde.Date, hasta.Date.AddDays(1), If(Prov Is Nothing, 0, Prov.id))
    End Sub

End Class
