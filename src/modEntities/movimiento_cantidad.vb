Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A movement of a quantity of a product with no stock units (table movimiento_cantidad): its kind,
    ''' deposit, time and the voucher it comes from (remito, factura, order line, production order).
    ''' </summary>
    Public Class movimiento_cantidad
        Inherits MovimientoBase

        Public Property producto_id As Integer
        Public Property cantidad As Decimal

        Private _OrdenLinea As orden_linea
        Public Property OrdenLinea As orden_linea
            Get
                Return Referencia(_OrdenLinea, "orden_linea", orden_linea_id)
            End Get
            Set(value As orden_linea)
                _OrdenLinea = value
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
