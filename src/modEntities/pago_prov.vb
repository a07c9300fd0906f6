Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A payment to a supplier (table pago_prov), in a form of payment.</summary>
    Public Class pago_prov
        Inherits EntidadBase

        Public Property id As Integer
        Public Property orden_pago_id As Integer
        Public Property proceso_id As Integer
        Public Property libro_diario_id As Integer
        Public Property forma_pago_id As Integer
        Public Property fecha As Date
        Public Property importe As Decimal

        Private _Forma_pago As forma_pago
        Public ReadOnly Property Forma_pago As forma_pago
            Get
                Return If(Relacion(_Forma_pago, "forma_pago", forma_pago_id), New forma_pago)
            End Get
        End Property

        Public Shared Function FillListByProcesoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of pago_prov)
            Return Consultar(Of pago_prov)(Conn, "SELECT * FROM pago_prov WHERE proceso_id IN (@p0) ORDER BY id", Ids)
        End Function
    End Class

End Namespace
