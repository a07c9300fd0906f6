Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A line of a delivery order (table orden_entrega_linea): a quantity of a product to deliver from a
    ''' deposit, for an invoice line (0 when not invoiced yet); cantidad_pickear is what picking takes.
    ''' </summary>
    Public Class orden_entrega_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property orden_entrega_id As Integer
        Public Property factura_linea_id As Integer
        Public Property producto_id As Integer
        Public Property deposito_id As Integer
        Public Property cantidad As Decimal
        Public Property cantidad_pickear As Decimal
        Public Property descripcion_extra As String = ""
        Public Property tipo_entrega As String = ""
        Public Property fecha_entrega As Date

        Private _Orden_entrega As orden_entrega
        Public Property Orden_entrega As orden_entrega
            Get
                Return Referencia(_Orden_entrega, "orden_entrega", orden_entrega_id)
            End Get
            Set(value As orden_entrega)
                _Orden_entrega = value
            End Set
        End Property

        Private _Producto As producto
        Public Property Producto As producto
            Get
                Return Referencia(_Producto, "producto", producto_id)
            End Get
            Set(value As producto)
                _Producto = value
            End Set
        End Property

        Private _Factura_linea As factura_linea
        Public ReadOnly Property Factura_linea As factura_linea
            Get
                Return Referencia(_Factura_linea, "factura_linea", factura_linea_id)
            End Get
        End Property

        Private _Deposito As deposito
        Public ReadOnly Property Deposito As deposito
            Get
                Return Referencia(_Deposito, "deposito", deposito_id)
            End Get
        End Property

        Public ReadOnly Property cod_bar As String
            Get
                Return Producto.cod_bar
            End Get
        End Property

        Public ReadOnly Property descripcion As String
            Get
                Return Producto.descripcion
            End Get
        End Property

        Public ReadOnly Property v_Deposito As String
            Get
                Return Deposito.nombre
            End Get
        End Property

        ''' <summary>The invoice line's unit price after discount, else the product's sale price.</summary>
        Public ReadOnly Property v_PrecioVenta As Decimal
            Get
                Return If(factura_linea_id > 0, Factura_linea.v_PrecioBonificado, Producto.vPrecioVta)
            End Get
        End Property

        ''' <summary>The quantity that delivery notes have not picked up yet (orden_entrega_retiro_linea).</summary>
        Public ReadOnly Property v_CantidadPendienteEntrega As Decimal
            Get
                Return cantidad - CDec(If(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT SUM(cantidad) FROM orden_entrega_retiro_linea WHERE orden_entrega_linea_id = @p0", id), 0D))
            End Get
        End Property

        ''' <summary>The subtotal of the quantity already delivered.</summary>
        Public ReadOnly Property v_SubTotalParcial As Decimal
            Get
                Return Math.Round((cantidad - v_CantidadPendienteEntrega) * v_PrecioVenta, 2)
            End Get
        End Property

        ''' <summary>The lines of the delivery orders Ids that no invoice line covers yet.</summary>
        Public Shared Function FillListByPendientesClienteIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of orden_entrega_linea)
            Return Consultar(Of orden_entrega_linea)(Conn, "SELECT * FROM orden_entrega_linea WHERE orden_entrega_id IN (@p0) AND factura_linea_id = 0 AND cantidad > 0 ORDER BY id", Ids)
        End Function

    End Class

End Namespace
