Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A line of a delivery note (table remito_linea): a product, a stock unit or a service, moved from one deposit to another.</summary>
    Public Class remito_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property remito_id As Integer
        Public Property producto_id As Integer
        Public Property producto_stk_id As Integer
        Public Property servicio_id As Integer
        Public Property deposito_origen_id As Integer
        Public Property deposito_destino_id As Integer
        Public Property orden_entrega_retiro_linea_id As Integer
        Public Property factura_linea_id As Integer
        Public Property gasto_tipo_id As Integer
        Public Property cantidad As Decimal
        Public Property costo As Decimal
        Public Property precio As Decimal
        Public Property descripcion As String = ""
        Public Property tipo_bolsa As String = ""
        Public Property nro_bolsa As Integer

        Private _Remito As remito
        Public Property Remito As remito
            Get
                ' The setter lets remito.CargarRelaciones give each line its loaded note.
                Return Referencia(_Remito, "remito", remito_id)
            End Get
            Set(value As remito)
                _Remito = value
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

        Private _Producto_Stk As producto_stk
        Public Property Producto_Stk As producto_stk
            Get
                Return Referencia(_Producto_Stk, "producto_stk", producto_stk_id)
            End Get
            Set(value As producto_stk)
                _Producto_Stk = value
            End Set
        End Property

        Private _Deposito_Origen As deposito
        Public Property Deposito_Origen As deposito
            Get
                Return Referencia(_Deposito_Origen, "deposito", deposito_origen_id)
            End Get
            Set(value As deposito)
                _Deposito_Origen = value
            End Set
        End Property

        Private _Deposito_Destino As deposito
        Public Property Deposito_Destino As deposito
            Get
                Return Referencia(_Deposito_Destino, "deposito", deposito_destino_id)
            End Get
            Set(value As deposito)
                _Deposito_Destino = value
            End Set
        End Property

        Private _OrdenEntregaRetiroLinea As orden_entrega_retiro_linea
        Public Property OrdenEntregaRetiroLinea As orden_entrega_retiro_linea
            Get
                Return Referencia(_OrdenEntregaRetiroLinea, "orden_entrega_retiro_linea", orden_entrega_retiro_linea_id)
            End Get
            Set(value As orden_entrega_retiro_linea)
                _OrdenEntregaRetiroLinea = value
            End Set
        End Property

        Private _lst_ordencompra_linea_comprobante_linea As List(Of ordencompra_linea_comprobante_linea)
        ''' <summary>The purchase-order lines this line received.</summary>
        Public Property lst_ordencompra_linea_comprobante_linea As List(Of ordencompra_linea_comprobante_linea)
            Get
                ' The child rows are those whose remito_linea_id is this line's id. The setter
                ' replaces the list that was read.
                Return Hijos(_lst_ordencompra_linea_comprobante_linea, "ordencompra_linea_comprobante_linea", "remito_linea_id", id)
            End Get
            Set(value As List(Of ordencompra_linea_comprobante_linea))
                _lst_ordencompra_linea_comprobante_linea = value
            End Set
        End Property

        ''' <summary>The catalogue product: the line's own, else its stock unit's.</summary>
        Private ReadOnly Property ProductoLinea As producto
            Get
                ' A line with producto_id 0 reaches the catalogue through its stock unit. The
                ' description, brand, bar code and price fallbacks below all go through this.
                Return If(producto_id > 0, Producto, Producto_Stk.Producto)
            End Get
        End Property

        Public ReadOnly Property v_Descripcion As String
            Get
                ' A non-empty description on the line overrides the product's.
                Return If(descripcion <> "", descripcion, ProductoLinea.descripcion)
            End Get
        End Property

        Public ReadOnly Property v_DescMarcMod As String
            Get
                ' Trim drops the trailing space when the brand is empty.
                Return (ProductoLinea.descripcion & " " & ProductoLinea.v_Marca).Trim
            End Get
        End Property

        Public ReadOnly Property v_CodigoBarra As String
            Get
                ' A stock unit's own bar code comes first; without a stock unit, the product's bar
                ' code is used.
                Return If(producto_stk_id > 0, Producto_Stk.cod_bar, ProductoLinea.cod_bar)
            End Get
        End Property

        Public ReadOnly Property v_costo As Decimal
            Get
                Return costo
            End Get
        End Property

        Public ReadOnly Property vPrecioVta As Decimal
            Get
                ' A precio of 0 falls back to the product's sale price, so a line with a zero
                ' price shows the catalogue price.
                Return If(precio <> 0, precio, ProductoLinea.vPrecioVta)
            End Get
        End Property

        Public ReadOnly Property vTipoBolsa As String
            Get
                Return tipo_bolsa
            End Get
        End Property

        Public ReadOnly Property vNroBolsa As Integer
            Get
                Return nro_bolsa
            End Get
        End Property

        Private _Factura_Linea As factura_linea
        Public ReadOnly Property Factura_Linea As factura_linea
            Get
                Return Referencia(_Factura_Linea, "factura_linea", factura_linea_id)
            End Get
        End Property

        Public ReadOnly Property cod_bar As String
            Get
                Return v_CodigoBarra
            End Get
        End Property

        Public ReadOnly Property v_CodBarProducto As String
            Get
                ' Unlike v_CodigoBarra, this reads Producto by producto_id only, never through the
                ' stock unit.
                Return Producto.cod_bar
            End Get
        End Property

        Public ReadOnly Property v_ProductoCodBar As String
            Get
                Return Producto.cod_bar
            End Get
        End Property

        Public ReadOnly Property v_DepositoDestinoNombre As String
            Get
                Return Deposito_Destino.nombre
            End Get
        End Property

        Public ReadOnly Property vSubTotal As Decimal
            Get
                ' Math.Round on Decimal rounds a midpoint to the even digit. For example, 3 ×
                ' 0.335 = 1.005 gives 1.00, and 3 × 0.345 = 1.035 gives 1.04.
                Return Math.Round(cantidad * precio, 2)
            End Get
        End Property

        Public Shared Function FillListByRemitoIds(ByVal Ids As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of remito_linea)
            ' The order by remito_id and then id means that remito.CargarRelaciones, which filters
            ' this list with FindAll, gives each note its lines in id order.
            Return Consultar(Of remito_linea)(_Conexion, "SELECT * FROM remito_linea WHERE remito_id IN (@p0) ORDER BY remito_id, id", Ids)
        End Function

        Public Property adicional As String = ""

        Public ReadOnly Property v_DepositoOrigenNombre As String
            Get
                Return Deposito_Origen.nombre
            End Get
        End Property

        ''' <summary>The code printed on the line's bag (adicional nro_cod_bulto), "" when none.</summary>
        Public ReadOnly Property vNroCodBolsa As String
            Get
                ' Convert.ToString turns Nothing into "", so a line with no such key reads "".
                Return Convert.ToString(getAdicional("nro_cod_bulto"))
            End Get
        End Property

    End Class

End Namespace
