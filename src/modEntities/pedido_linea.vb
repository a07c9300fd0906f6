Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A line of a client's order (table pedido_linea); factura_linea_id is the invoice line that billed it.</summary>
    Public Class pedido_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property pedido_id As Integer
        Public Property factura_linea_id As Integer
        Public Property producto_stk_id As Integer
        Public Property cantidad As Decimal
        Public Property precio As Decimal
        Public Property bonificacion As Decimal

        Private _Pedido As pedido
        Public Property Pedido As pedido
            Get
                Return Relacion(_Pedido, "pedido", pedido_id)
            End Get
            Set(value As pedido)
                _Pedido = value
            End Set
        End Property

        Public Shared Function FillListByFacturaLineaIds(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of pedido_linea)
            Return Consultar(Of pedido_linea)(Conn, "SELECT * FROM pedido_linea WHERE factura_linea_id IN (@p0) ORDER BY id", ids)
        End Function

    End Class

End Namespace
