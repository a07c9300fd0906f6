Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A stock movement of a unit (table movimiento): its kind, deposit, time and the voucher it comes from
    ''' (remito, factura, order line, prefactura, production order).
    ''' </summary>
    Public Class movimiento
        Inherits MovimientoBase

        ''' <summary>The columns that oMovimiento's UNION repeats by position: keep both in step.</summary>
        Public Const CAMPOS As String = "m.id, m.fechahora, m.estado, m.producto_stk_id, m.deposito_id, m.usuario_id, m.factura_id, m.orden_linea_id, m.remito_id, m.movimiento_estado_id"

        Public Property estado As String = ""
        Public Property producto_stk_id As Integer
        Public Property prefactura_id As Integer
        Public Property propio As Boolean
        Public Property cantidad As Decimal = 1

        Public ReadOnly Property fecha As Date
            Get
                Return fechahora.Date
            End Get
        End Property

        Private _Orden_linea As orden_linea
        Public Property Orden_linea As orden_linea
            Get
                Return Referencia(_Orden_linea, "orden_linea", orden_linea_id)
            End Get
            Set(value As orden_linea)
                _Orden_linea = value
            End Set
        End Property

        Private _Prefactura As prefactura
        Public Property Prefactura As prefactura
            Get
                Return Referencia(_Prefactura, "prefactura", prefactura_id)
            End Get
            Set(value As prefactura)
                _Prefactura = value
            End Set
        End Property

        Public Shared Function FillListByProductoStkIds(ByVal lstProductoStkIds As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of movimiento)
            Return Consultar(Of movimiento)(_Conexion, "SELECT * FROM movimiento WHERE producto_stk_id IN (@p0) ORDER BY producto_stk_id, fechahora, id", lstProductoStkIds)
        End Function

        ''' <summary>The latest movement of each unit.</summary>
        Public Shared Function FillListUltimosByProductoStkIds(ByVal lstProductoStkIds As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of movimiento)
            Return Consultar(Of movimiento)(_Conexion, "SELECT m.* FROM movimiento m WHERE m.producto_stk_id IN (@p0)
 AND m.id = (SELECT id FROM movimiento WHERE producto_stk_id = m.producto_stk_id ORDER BY fechahora DESC, id DESC LIMIT 1)", lstProductoStkIds)
        End Function

        ''' <summary>
        ''' The movements of units tied to work-order lines, in the branch: the deliveries (EGRESO) between the days
        ''' Desde and Hasta (whole days) when entregadas, else all the entries (INGRESO).
        ''' </summary>
        Public Shared Function FillListOrdenFornituras(ByRef _Conexion As MySqlConnection, ByVal entregadas As Boolean?, ByVal Desde As Date, ByVal Hasta As Date, ByVal sucursal_id As Integer) As List(Of movimiento)
            Return Consultar(Of movimiento)(_Conexion, "SELECT m.* FROM movimiento m JOIN movimiento_estado me ON me.id = m.movimiento_estado_id
 JOIN deposito d ON d.id = m.deposito_id JOIN sector se ON se.id = d.sector_id
 WHERE m.orden_linea_id > 0 AND se.sucursal_id = @p0 AND me.efecto = @p3" & If(entregadas.GetValueOrDefault, " AND m.fechahora >= @p1 AND m.fechahora < @p2", "") & " ORDER BY m.fechahora",
                                            sucursal_id, Desde.Date, Hasta.Date.AddDays(1), If(entregadas.GetValueOrDefault, "EGRESO", "INGRESO"))
        End Function

        Private Shared Function PorFechas(ByVal Conn As MySqlConnection, ByVal Extra As String, ByVal Desde As Date, ByVal Hasta As Date, ByVal sucursal_id As Integer, ByVal deposito_id As Integer, ByVal producto_id As Integer,
                                          ByVal grupo_dep_id As Integer, ByVal propio As Boolean?) As List(Of movimiento)
            Dim Sql = "SELECT m.* FROM movimiento m JOIN movimiento_estado me ON me.id = m.movimiento_estado_id JOIN producto_stk ps ON ps.id = m.producto_stk_id
 JOIN deposito d ON d.id = m.deposito_id JOIN sector se ON se.id = d.sector_id WHERE m.fechahora >= @p0 AND m.fechahora < @p1" & Extra
            If sucursal_id > 0 Then Sql &= " AND se.sucursal_id = @p2"
            If deposito_id > 0 Then Sql &= " AND d.id = @p3"
            If producto_id > 0 Then Sql &= " AND ps.producto_id = @p4"
            If grupo_dep_id > 0 Then Sql &= " AND d.id IN (SELECT deposito_id FROM grupo_dep_deposito WHERE grupo_dep_id = @p5)"
            If propio.HasValue Then Sql &= " AND m.propio = @p6"
            Return Consultar(Of movimiento)(Conn, Sql & " ORDER BY m.fechahora, m.id", Desde.Date, Hasta.Date.AddDays(1), sucursal_id, deposito_id, producto_id, grupo_dep_id, propio)
        End Function

        ''' <summary>
        ''' The movements between the days Desde and Hasta (whole days) of the branch, deposit, product and
        ''' deposit group when &gt; 0, own or not when propio is set, of the user when usuario_id &gt; 0.
        ''' </summary>
        Public Shared Function FillMovimientosByFechasSucursal(ByRef _Conexion As MySqlConnection, ByVal Desde As Date, ByVal Hasta As Date, ByVal sucursal_id As Integer, ByVal deposito_id As Integer, ByVal producto_id As Integer,
                                                               ByVal grupo_dep_id As Integer, ByVal propio As Boolean?, ByVal usuario_id As Integer) As List(Of movimiento)
            Dim Lista = PorFechas(_Conexion, "", Desde, Hasta, sucursal_id, deposito_id, producto_id, grupo_dep_id, propio)
            Return If(usuario_id > 0, Lista.FindAll(Function(m) m.usuario_id = usuario_id), Lista)
        End Function

        ''' <summary>As FillMovimientosByFechasSucursal, only the EGRESO movements of relocations (REUBICADO EGRESO).</summary>
        Public Shared Function FillEgresosPorReubicacion(ByRef _Conexion As MySqlConnection, ByVal Desde As Date, ByVal Hasta As Date, ByVal sucursal_id As Integer, ByVal deposito_id As Integer, ByVal producto_id As Integer,
                                                         ByVal grupo_dep_id As Integer, ByVal propio As Boolean?) As List(Of movimiento)
            Return PorFechas(_Conexion, " AND me.nombre = 'REUBICADO EGRESO'", Desde, Hasta, sucursal_id, deposito_id, producto_id, grupo_dep_id, propio)
        End Function

    End Class

End Namespace
