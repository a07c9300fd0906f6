Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A payment of an invoice or a receipt (table pago), in a form of payment.</summary>
    Public Class pago
        Inherits EntidadBase

        Public Property id As Integer
        Public Property proceso_id As Integer
        Public Property factura_id As Integer
        Public Property recibo_id As Integer
        Public Property forma_pago_id As Integer
        Public Property moneda_id As Integer = 1
        Public Property importe As Decimal
        Public Property recargo As Decimal
        Public Property vuelto As Decimal

        Private _Forma_pago As forma_pago
        Public Property Forma_pago As forma_pago
            Get
                Return Relacion(_Forma_pago, "forma_pago", forma_pago_id)
            End Get
            Set(value As forma_pago)
                _Forma_pago = value
            End Set
        End Property

        Public Shared Function FillListByFacturaIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of pago)
            Return Consultar(Of pago)(Conn, "SELECT * FROM pago WHERE factura_id IN (@p0) ORDER BY id", Ids)
        End Function

        Public Shared Function FillListByReciboIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of pago)
            Return Consultar(Of pago)(Conn, "SELECT * FROM pago WHERE recibo_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
