Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>The card part of a payment (table pago_tarjeta); pago_tarjeta_id is the card plan (tarjeta_cobro).</summary>
    Public Class pago_tarjeta
        Inherits EntidadBase

        Public Property id As Integer
        Public Property pago_id As Integer
        Public Property pago_tarjeta_id As Integer
        Public Property importe As Decimal
        Public Property cupon As String = ""
        Public Property lote As String = ""
        Public Property cuotas As Integer = 1
        Public Property conciliado As Boolean

        Public ReadOnly Property tarjeta_cobro_id As Integer
            Get
                Return pago_tarjeta_id
            End Get
        End Property

        Private _Tarjeta_Cobro As tarjeta_cobro
        Public ReadOnly Property Tarjeta_Cobro As tarjeta_cobro
            Get
                Return Relacion(_Tarjeta_Cobro, "tarjeta_cobro", pago_tarjeta_id)
            End Get
        End Property

        Public Shared Function FillListByPagoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of pago_tarjeta)
            Return Consultar(Of pago_tarjeta)(Conn, "SELECT * FROM pago_tarjeta WHERE pago_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
