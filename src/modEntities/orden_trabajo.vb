Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A job done in a work order (table orden_trabajo), at its price and cost.</summary>
    Public Class orden_trabajo
        Inherits EntidadBase

        Public Property id As Integer
        Public Property orden_id As Integer
        Public Property trabajo_id As Integer
        ''' <summary>
        ''' Trabajo_precio is loaded by this id; trabajo and variacion are text kept on the row
        ''' itself.
        ''' </summary>
        Public Property trabajo_precio_id As Integer
        ''' <summary>
        ''' A value &gt; 0 marks the job as covered by a client's promotion line, which
        ''' getLstTrabajosGarantia takes as a guarantee.
        ''' </summary>
        Public Property promocion_linea_cliente_id As Integer
        Public Property trabajo As String = ""
        Public Property variacion As String = ""
        Public Property precio As Decimal
        Public Property costo As Decimal

        Public ReadOnly Property vSubTotal As Decimal
            Get
                ' Each row is one job, so the subtotal is the price alone.
                Return precio
            End Get
        End Property

        Public ReadOnly Property v_costo As Decimal
            Get
                Return costo
            End Get
        End Property

        Public ReadOnly Property v_costoJC As String
            Get
                ' Uses the same conversion as orden_material.v_costoJC: costo is first rounded
                ' half to even to two decimals.
                Return modFunciones.FuncUtiles.codJulioCesar(Math.Round(costo, 2))
            End Get
        End Property

        Private _Orden As orden
        ''' <summary>
        ''' The setter fills the field that the getter hands to Referencia, so a caller can place an
        ''' order it has already loaded.
        ''' </summary>
        Public Property Orden As orden
            Get
                Return Referencia(_Orden, "orden", orden_id)
            End Get
            Set(value As orden)
                _Orden = value
            End Set
        End Property

        Private _Trabajo_precio As trabajo_precio
        Public Property Trabajo_precio As trabajo_precio
            Get
                Return Referencia(_Trabajo_precio, "trabajo_precio", trabajo_precio_id)
            End Get
            Set(value As trabajo_precio)
                _Trabajo_precio = value
            End Set
        End Property

        Public Shared Function FillListByOrdenIds(ByVal Ids As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of orden_trabajo)
            ' Gets the jobs of several orders, grouped by order and then in id order.
            Return Consultar(Of orden_trabajo)(_Conexion, "SELECT * FROM orden_trabajo WHERE orden_id IN (@p0) ORDER BY orden_id, id", Ids)
        End Function

        ''' <summary>The jobs under a guarantee (a client's promotion line) of the orders that came in at the branches on the days Desde to Hasta (whole days).</summary>
        Public Shared Function getLstTrabajosGarantia(ByVal Desde As Date, ByVal Hasta As Date, ByVal lstSucursalIds As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of orden_trabajo)
            ' Uses a half-open range on the order's fecha_hora. Desde on day 1 at 15:30 and Hasta
            ' on day 3 at 09:00 give >= day 1 00:00 and < day 4 00:00, so both end days count in
            ' full. @p0 is the branch list, and @p1 and @p2 are the bounds, in that order.
            Return Consultar(Of orden_trabajo)(_Conexion, "SELECT ot.* FROM orden_trabajo ot JOIN orden o ON o.id = ot.orden_id
 WHERE ot.promocion_linea_cliente_id > 0 AND o.sucursal_id IN (@p0) AND o.fecha_hora >= @p1 AND o.fecha_hora < @p2 ORDER BY o.fecha_hora, ot.id",
                                                lstSucursalIds, Desde.Date, Hasta.Date.AddDays(1))
        End Function

    End Class

End Namespace
