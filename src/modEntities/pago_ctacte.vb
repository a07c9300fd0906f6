Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A current-account payment in cuotas of importe_cuota, the first due on primer_vencimiento.</summary>
    Public Class pago_ctacte
        Inherits EntidadBase

        Public Property id As Integer
        Public Property pago_id As Integer
        ''' <summary>
        ''' Defaults to 1, so a row built without setting it counts as a single instalment.
        ''' </summary>
        Public Property cuotas As Integer = 1
        Public Property primer_vencimiento As Date
        Public Property importe_cuota As Decimal

        ''' <summary>
        ''' Loads the rows of several payments in one query, ordered by id. pago.PagoCtaCte instead
        ''' keeps only the lowest-id row of one payment.
        ''' </summary>
        Public Shared Function FillListByPagoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of pago_ctacte)
            Return Consultar(Of pago_ctacte)(Conn, "SELECT * FROM pago_ctacte WHERE pago_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
