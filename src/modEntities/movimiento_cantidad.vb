Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A movement of a quantity of a product with no stock units (table movimiento_cantidad): its kind,
    ''' deposit, time and the voucher it comes from (remito, factura, order line, production order).
    ''' </summary>
    Public Class movimiento_cantidad
        Inherits EntidadBase

        Public Property id As Integer
        Public Property fechahora As Date
        Public Property producto_id As Integer
        Public Property deposito_id As Integer
        Public Property usuario_id As Integer
        Public Property cantidad As Decimal
        Public Property movimiento_estado_id As Integer
        Public Property factura_id As Integer
        Public Property orden_linea_id As Integer
        Public Property remito_id As Integer
        Public Property orden_produccion_id As Integer

        Private _Movimiento_estado As movimiento_estado
        Public Property Movimiento_estado As movimiento_estado
            Get
                Return Referencia(_Movimiento_estado, "movimiento_estado", movimiento_estado_id)
            End Get
            Set(value As movimiento_estado)
                _Movimiento_estado = value
            End Set
        End Property

        Private _Deposito As deposito
        Public Property Deposito As deposito
            Get
                Return Referencia(_Deposito, "deposito", deposito_id)
            End Get
            Set(value As deposito)
                _Deposito = value
            End Set
        End Property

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

        Private _Usuario As usuario
        Public ReadOnly Property v_Usuario As String
            Get
                Return Referencia(_Usuario, "usuario", usuario_id).usuario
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

        ''' <summary>Where the goods came from: on an ingress, the sender of its remito or the party of its invoice; else its deposit.</summary>
        Public ReadOnly Property vOrigen As String
            Get
                If v_EstadoEfecto <> "INGRESO" Then Return v_Deposito
                Return If(remito_id > 0, Remito.EntidadOrigen.ApeyNom, If(factura_id > 0, Factura.Entidad.ApeyNom, ""))
            End Get
        End Property

        ''' <summary>Where the goods went: on an egress, the receiver of its remito or the party of its invoice; else its deposit.</summary>
        Public ReadOnly Property vDestino As String
            Get
                If v_EstadoEfecto <> "EGRESO" Then Return v_Deposito
                Return If(remito_id > 0, Remito.EntidadDestino.ApeyNom, If(factura_id > 0, Factura.Entidad.ApeyNom, ""))
            End Get
        End Property

        ''' <summary>Its voucher: the first of remito, factura, order line and production order that it has.</summary>
        Public ReadOnly Property vComprobante As String
            Get
                If remito_id > 0 Then Return "Re." & Remito.num_remito
                If factura_id > 0 Then Return Factura.v_PrefijoTipoNro
                If orden_linea_id > 0 Then Return "Ord." & OrdenLinea.Orden.nro_orden
                If orden_produccion_id > 0 Then Return "OP " & Orden_produccion.nro_orden
                Return ""
            End Get
        End Property

        ''' <summary>
        ''' The movements between the days desde and hasta (whole days), of the product, user, deposit, effect
        ''' and kind of movement when given, in the deposits of ids_deposito (ids joined by commas) when not "".
        ''' </summary>
        Public Shared Function FillListByParameters(ByVal producto_id As Integer, ByVal desde As Date, ByVal hasta As Date, ByVal usuario_id As Integer, ByVal deposito_id As Integer,
                                                    ByVal efecto As String, ByVal estado As String, ByVal ids_deposito As String) As List(Of movimiento_cantidad)
            Dim Sql = "SELECT mc.* FROM movimiento_cantidad mc JOIN movimiento_estado me ON me.id = mc.movimiento_estado_id WHERE mc.fechahora >= @p0 AND mc.fechahora < @p1"
            If producto_id > 0 Then Sql &= " AND mc.producto_id = @p2"
            If usuario_id > 0 Then Sql &= " AND mc.usuario_id = @p3"
            If deposito_id > 0 Then Sql &= " AND mc.deposito_id = @p4"
            If efecto <> "" Then Sql &= " AND me.efecto = @p5"
            If estado <> "" Then Sql &= " AND me.nombre = @p6"
            If ids_deposito <> "" Then Sql &= " AND mc.deposito_id IN (@p7)"
            Dim Ids = ids_deposito.Split({","c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(x) CInt(x)).ToList
            Return Consultar(Of movimiento_cantidad)(ClsVariablesSesion.Instancia.getConn, Sql & " ORDER BY mc.fechahora, mc.id",
                                                     desde.Date, hasta.Date.AddDays(1), producto_id, usuario_id, deposito_id, efecto, estado, Ids)
        End Function

    End Class

End Namespace
