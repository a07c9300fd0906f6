Namespace Global.modEntities

    ''' <summary>
    ''' A movement of a quantity of a product without stock units (table movimiento_cantidad): into or out of
    ''' a deposit, by the state's efecto (INGRESO, EGRESO), for a delivery note, invoice, work order or
    ''' production order.
    ''' </summary>
    Public Class movimiento_cantidad
        Inherits EntidadBase

        Public Property id As Integer
        Public Property fechahora As Date
        Public Property producto_id As Integer
        Public Property deposito_id As Integer
        Public Property cantidad As Decimal
        Public Property usuario_id As Integer
        Public Property movimiento_estado_id As Integer
        Public Property factura_id As Integer
        Public Property orden_linea_id As Integer
        Public Property remito_id As Integer
        Public Property orden_produccion_id As Integer

        Private _Factura As factura
        Public Property Factura As factura
            Get
                Return Referencia(_Factura, "factura", factura_id)
            End Get
            Set(value As factura)
                _Factura = value
            End Set
        End Property

        Private _OrdenLinea As orden_linea
        Public Property OrdenLinea As orden_linea
            Get
                Return Referencia(_OrdenLinea, "orden_linea", orden_linea_id)
            End Get
            Set(value As orden_linea)
                _OrdenLinea = value
            End Set
        End Property

        Private _Remito As remito
        Public Property Remito As remito
            Get
                Return Referencia(_Remito, "remito", remito_id)
            End Get
            Set(value As remito)
                _Remito = value
            End Set
        End Property

        Private _Orden_produccion As orden_produccion
        Public Property Orden_produccion As orden_produccion
            Get
                Return Referencia(_Orden_produccion, "orden_produccion", orden_produccion_id)
            End Get
            Set(value As orden_produccion)
                _Orden_produccion = value
            End Set
        End Property

        Private _Movimiento_estado As movimiento_estado
        Public ReadOnly Property Movimiento_estado As movimiento_estado
            Get
                Return Referencia(_Movimiento_estado, "movimiento_estado", movimiento_estado_id)
            End Get
        End Property

        Private _Deposito As deposito
        Public ReadOnly Property Deposito As deposito
            Get
                Return Referencia(_Deposito, "deposito", deposito_id)
            End Get
        End Property

        Private _Usuario As usuario
        Public ReadOnly Property v_Usuario As String
            Get
                If _Usuario Is Nothing Then _Usuario = If(If(usuario_id > 0, usuario.GetById(usuario_id), Nothing), New usuario)
                Return _Usuario.ApeyNom
            End Get
        End Property

        Public ReadOnly Property v_Deposito As String
            Get
                Return Deposito.nombre
            End Get
        End Property

        Public ReadOnly Property v_EstadoEfecto As String
            Get
                Return Movimiento_estado.efecto
            End Get
        End Property

        ''' <summary>The voucher of the movement: the delivery note, invoice, work order or production order, "" when none.</summary>
        Public ReadOnly Property vComprobante As String
            Get
                If remito_id > 0 Then Return "Re." & Remito.num_remito
                If factura_id > 0 Then Return Factura.v_PrefijoTipoNro
                If orden_linea_id > 0 Then Return "Ord." & OrdenLinea.Orden.nro_orden
                If orden_produccion_id > 0 Then Return "OP " & Orden_produccion.nro_orden
                Return ""
            End Get
        End Property

        ''' <summary>Where the quantity came from: the voucher for an ingress, else the deposit.</summary>
        Public ReadOnly Property vOrigen As String
            Get
                Return If(v_EstadoEfecto = "INGRESO", vComprobante, v_Deposito)
            End Get
        End Property

        ''' <summary>Where the quantity went: the voucher for an egress, else the deposit.</summary>
        Public ReadOnly Property vDestino As String
            Get
                Return If(v_EstadoEfecto = "EGRESO", vComprobante, v_Deposito)
            End Get
        End Property

        ''' <summary>
        ''' The movements between the whole days Desde and Hasta, of the product, state and deposit given
        ''' (any when 0), of the state name and effect given (any when ""), within the deposits of the
        ''' comma-separated list ids_deposito (any when "").
        ''' </summary>
        Public Shared Function FillListByParameters(ByVal producto_id As Integer, ByVal Desde As Date, ByVal Hasta As Date, ByVal movimiento_estado_id As Integer, ByVal deposito_id As Integer,
                                                    ByVal estado As String, ByVal efecto As String, ByVal ids_deposito As String) As List(Of movimiento_cantidad)
            Dim F As New Filtro
            F.Donde("mc.fechahora >= " & F.P(Desde.Date) & " AND mc.fechahora < " & F.P(Hasta.Date.AddDays(1)))
            If producto_id > 0 Then F.Donde("mc.producto_id = " & F.P(producto_id))
            If movimiento_estado_id > 0 Then F.Donde("mc.movimiento_estado_id = " & F.P(movimiento_estado_id))
            If deposito_id > 0 Then F.Donde("mc.deposito_id = " & F.P(deposito_id))
            If estado <> "" Then F.Donde("me.nombre = " & F.P(estado))
            If efecto <> "" Then F.Donde("me.efecto = " & F.P(efecto))
            If ids_deposito <> "" Then F.Donde("mc.deposito_id IN (" & F.P(ids_deposito.Split(","c).Select(Function(i) CInt(i)).ToList()) & ")")
            Return F.Consultar(Of movimiento_cantidad)("SELECT mc.* FROM movimiento_cantidad mc LEFT JOIN movimiento_estado me ON me.id = mc.movimiento_estado_id", "ORDER BY mc.fechahora, mc.id")
        End Function

    End Class

End Namespace
