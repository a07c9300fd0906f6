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
                ' The parent order is resolved through Relacion with the table name and pedido_id;
                ' the setter lets a caller attach an order already in memory.
                Return Relacion(_Pedido, "pedido", pedido_id)
            End Get
            Set(value As pedido)
                _Pedido = value
            End Set
        End Property

        Public Shared Function FillListByFacturaLineaIds(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of pedido_linea)
            ' Returns the order lines billed by any of the given invoice lines, in id order, so a
            ' caller can find what each invoice line covered.
            Return Consultar(Of pedido_linea)(Conn, "SELECT * FROM pedido_linea WHERE factura_linea_id IN (@p0) ORDER BY id", ids)
        End Function

        Public Property producto_id As Integer
        Public Property descripcion As String = ""

        Private _Producto As producto
        Public ReadOnly Property Producto As producto
            Get
                ' Found by producto_id, which is a separate column from producto_stk_id.
                Return Referencia(_Producto, "producto", producto_id)
            End Get
        End Property

        Public ReadOnly Property v_SubTotal As Decimal
            Get
                ' The whole-line discount is subtracted once and not rounded: cantidad 3, precio
                ' 10.50 and bonificacion 2 give 29.50.
                Return cantidad * precio - bonificacion
            End Get
        End Property

    End Class

End Namespace
