Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A unit of a work order (table orden_producto_stk): the client's product (PRODUCTO_STK), a lent one (PRODUCTO_PRESTAMO) or a spare part (FORNITURA).</summary>
    Public Class orden_producto_stk
        Inherits EntidadBase

        ''' <summary>The columns that oOrdenProducto's query reads (alias o).</summary>
        Public Const CAMPOS As String = "o.id, o.orden_id, o.producto_stk_id, o.producto_stk_origen_id, o.tipo, o.precio_pactado, o.promocion_linea_id, o.q_enviada"

        Public Property id As Integer
        Public Property orden_id As Integer
        Public Property producto_stk_id As Integer
        ''' <summary>
        ''' When this id is &gt; 0, it is the stock unit a spare part was taken from.
        ''' orden_linea.v_TipoAsociadoGTS reports such a unit as STOCK.
        ''' </summary>
        Public Property producto_stk_origen_id As Integer
        Public Property tipo As String = ""
        Public Property precio_pactado As Decimal
        Public Property promocion_linea_id As Integer
        Public Property q_enviada As Decimal

        Private _Producto_stk As producto_stk
        ''' <summary>
        ''' The setter fills the backing field that the getter hands to Referencia with
        ''' producto_stk_id, so a caller can place a unit it has already loaded.
        ''' </summary>
        Public Property Producto_stk As producto_stk
            Get
                Return Referencia(_Producto_stk, "producto_stk", producto_stk_id)
            End Get
            Set(value As producto_stk)
                _Producto_stk = value
            End Set
        End Property

        Public ReadOnly Property vSubTotal As Decimal
            Get
                ' The agreed price is the whole subtotal. It is not multiplied by q_enviada, so
                ' each row counts once at precio_pactado.
                Return precio_pactado
            End Get
        End Property

        Public ReadOnly Property v_q_enviada As Decimal
            Get
                Return q_enviada
            End Get
        End Property

        Public ReadOnly Property vProductoDescripcion As String
            Get
                ' Takes two lookups in a row: the stock unit, then its product. vProductoMarca
                ' follows the same chain.
                Return Producto_stk.Producto.descripcion
            End Get
        End Property

        Public ReadOnly Property vProductoMarca As String
            Get
                Return Producto_stk.Producto.v_Marca
            End Get
        End Property

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of orden_producto_stk)
            Return Consultar(Of orden_producto_stk)(_Conexion, "SELECT * FROM orden_producto_stk WHERE id IN (@p0) ORDER BY id", Ids)
        End Function

        Public Shared Function FillListByOrdenIds(ByVal Ids As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of orden_producto_stk)
            ' Ordered by order and then by id, so the rows of one order come together.
            Return Consultar(Of orden_producto_stk)(_Conexion, "SELECT * FROM orden_producto_stk WHERE orden_id IN (@p0) ORDER BY orden_id, id", Ids)
        End Function

        Public Shared Function FillListByProductoStkIds(ByVal Ids As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of orden_producto_stk)
            ' Returns the rows of any order that used the given stock units, in id order.
            Return Consultar(Of orden_producto_stk)(_Conexion, "SELECT * FROM orden_producto_stk WHERE producto_stk_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
