' Extends producto with display, stock and pricing fields, plus shared query methods that read
' MySQL rows into lists of oProductos for stock, price and sales reports. Each query method builds
' a MySqlCommand, fills a DataTable through a MySqlDataAdapter, and then copies the non-null
' columns into new instances, so any other field keeps the value set in New. Most methods take
' their connection, branch and company from ClsVariablesSesion.Instancia, while FillList receives
' the connection as an argument. Computed properties derive totals from cantidad, costoBruto,
' precio and iva, and ObjRubro and ProductoStk load related objects on first read and keep them.
' Option Compare Text makes the = string comparisons in this file case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports modEntities

Public Class oProductos
    Inherits producto
    ''' <summary>
    ''' The getter returns the backing field with leading and trailing spaces trimmed, while the
    ''' stored value keeps them. Trim needs a non-Nothing field, which is why New sets cod_bar,
    ''' descripcion, propiedadnombre, propiedadobserv and valor to "" before any read.
    ''' </summary>
    Public Property cod_bar As String
        Get
            Return _cod_bar.Trim
        End Get
        Set(value As String)
            _cod_bar = value
        End Set
    End Property
    Private _cod_bar As String
    Public Property descripcion As String
        Get
            Return _descripcion.Trim
        End Get
        Set(value As String)
            _descripcion = value
        End Set
    End Property
    Private _descripcion As String
    ''' <summary>
    ''' Unlike the neighbouring string properties, pertenece is returned exactly as stored, without
    ''' trimming.
    ''' </summary>
    Public Property pertenece As String
        Get
            Return _pertenece
        End Get
        Set(value As String)
            _pertenece = value
        End Set
    End Property
    Private _pertenece As String
    Public Property propiedad_id As Integer
    Public Property propiedadnombre As String
        Get
            Return _propiedadnombre.Trim
        End Get
        Set(value As String)
            _propiedadnombre = value
        End Set
    End Property
    Private _propiedadnombre As String
    Public Property propiedadobserv As String
        Get
            Return _propiedadobserv.Trim
        End Get
        Set(value As String)
            _propiedadobserv = value
        End Set
    End Property
    Private _propiedadobserv As String
    Public Property valor As String
        Get
            Return _valor.Trim
        End Get
        Set(value As String)
            _valor = value
        End Set
    End Property
    Private _valor As String
    ''' <summary>
    ''' deposito and sector are assigned in this class only by FillStockDeposito, from the deposit
    ''' and sector names.
    ''' </summary>
    Public Property deposito As String
        Get
            Return _deposito.Trim
        End Get
        Set(value As String)
            _deposito = value
        End Set
    End Property
    Private _deposito As String
    ''' <summary>
    ''' cantidad holds the row count from the grouping queries, and it multiplies costoBruto and
    ''' precio in the valorized properties below.
    ''' </summary>
    Public Property cantidad As Integer
    Public Property sector As String
        Get
            Return _sector.Trim
        End Get
        Set(value As String)
            _sector = value
        End Set
    End Property
    Private _sector As String
    Public Property rubro As String
    ''' <summary>
    ''' FillList fills visibilidad through CChar, which keeps only the first character of the
    ''' column's text.
    ''' </summary>
    Public Property visibilidad As Char
    Public Property rubro_id As Integer
    Public Property sucursal_id As Integer
    Public Property proveedor_id As Integer
    Public Property marca As String
    Public Property sucursal As String
    Public Property precio As Decimal
    Public Property utilidad As Decimal
    Public Property costoBruto As Decimal
    Public Property otro As Decimal
    Public Property iva As Decimal
    Public Property costoFinanc As Decimal
    Public Property flete As Decimal
    Public Property fecha_hora As DateTime
    Public Property precioVentas As Decimal
    Public Property precioVenta As Decimal
    Private _productostk As producto_stk
    ''' <summary>
    ''' Built on first read and then cached. When id is above zero, the stock row is loaded through
    ''' FillByproducto_stk on the session connection. Changing id later does not reload it. In
    ''' objects from FillList, id holds the producto_stk id.
    ''' </summary>
    Public ReadOnly Property ProductoStk As producto_stk
        Get
            If _productostk Is Nothing Then
                _productostk = New producto_stk
                If id > 0 Then _productostk.FillByproducto_stk(id, ClsVariablesSesion.Instancia.getConn)
            End If
            Return _productostk
        End Get
    End Property
    Public Property entidad_id As Integer
    ''' <summary>
    ''' Joins the trimmed descripcion and v_Marca with a single space between them.
    ''' </summary>
    Public ReadOnly Property DescMarc() As String
        Get
            Return descripcion & " " & v_Marca
        End Get
    End Property
    ''' <summary>
    ''' Stock cost at gross cost. For example, cantidad 3 and costoBruto 100 give 300.
    ''' </summary>
    Public ReadOnly Property vCostoValorizado() As Decimal
        Get
            Return cantidad * costoBruto
        End Get
    End Property
    ''' <summary>
    ''' Adds iva as a percentage. For example, 3 × 100 with iva 21 gives 300 × 1.21 = 363.
    ''' </summary>
    Public ReadOnly Property vCostoValorizadoCiva() As Decimal
        Get
            Return (cantidad * costoBruto) * (1 + iva / 100)
        End Get
    End Property
    Public ReadOnly Property vPrecioValorizado() As Decimal
        Get
            Return cantidad * precio
        End Get
    End Property
    ''' <summary>
    ''' Removes iva from a price that includes it. For example, precio 121 with iva 21 gives 121 /
    ''' 1.21 = 100, and iva 0 returns precio unchanged.
    ''' </summary>
    Public ReadOnly Property vPrecioSinIVA() As Decimal
        Get
            Return precio / (1 + (iva / 100))
        End Get
    End Property
    ''' <summary>
    ''' Multiplies the net price by cantidad. For example, 2 units at 121 with iva 21 give 200.
    ''' </summary>
    Public ReadOnly Property vPrecioSinIVAValorizado() As Decimal
        Get
            Return cantidad * vPrecioSinIVA
        End Get
    End Property
    Private _ObjRubro As rubro
    ''' <summary>
    ''' Resolved once and then cached. With rubro_id 0 it stays a new, empty rubro. Otherwise it is
    ''' taken from the shared lst_Rubro, and First requires that list to contain that id. The setter
    ''' replaces the cached value, and a later change to rubro_id is not picked up.
    ''' </summary>
    Public Property ObjRubro As rubro
        Get
            If _ObjRubro Is Nothing Then
                _ObjRubro = New rubro
                If rubro_id > 0 Then
                    _ObjRubro = ClsEnumerados.Instancia.lst_Rubro.Where(Function(r) r.id = rubro_id).First
                End If
            End If
            Return _ObjRubro
        End Get
        Set(value As rubro)
            _ObjRubro = value
        End Set
    End Property
    ''' <summary>
    ''' Builds the full category path of ObjRubro through ArmarStringRubro, so reading it may
    ''' trigger the rubro lookup.
    ''' </summary>
    Public ReadOnly Property StringRubro As String
        Get
            Return ArmarStringRubro(ObjRubro)
        End Get
    End Property
    ''' <summary>
    ''' Gives the trimmed string properties "" and the ids and amounts zero, so a row with null
    ''' columns still yields a readable object.
    ''' </summary>
    Public Sub New()
        id = 0
        cod_bar = ""
        descripcion = ""
        propiedad_id = 0
        propiedadnombre = ""
        propiedadobserv = ""
        valor = ""
        rubro_id = 0
        precio = 0.00
        iva = 0.00
        proveedor_id = 0
        flete = 0.00
        entidad_id = 0
    End Sub
    ''' <summary>
    ''' Walks up the parent chain recursively. A rubro with rubro_padre_id 0 returns its own
    ''' descripcion. Otherwise the parent's path comes first, so root A with child B gives "A - B",
    ''' and a grandchild C gives "A - B - C".
    ''' </summary>
    Private Function ArmarStringRubro(rub As rubro) As String
        Dim resultado As String
        If rub.rubro_padre_id = 0 Then
            resultado = rub.descripcion
        Else
            ' The parent is found in ClsEnumerados.Instancia.lst_Rubro, and ToList()(0) needs that
            ' parent to be present in the list.
            resultado = ArmarStringRubro(ClsEnumerados.Instancia.lst_Rubro.Where(Function(r) rub.rubro_padre_id = r.id).ToList()(0)) & " - " & rub.descripcion
        End If
        Return resultado
    End Function
    ''' <summary>
    ''' Returns the stock items linked to one order through orden_producto_stk, together with their
    ''' property values. The caller supplies the connection.
    ''' </summary>
    Public Shared Function FillList(ByVal orden_id As Integer, ByRef _Conexion As MySqlConnection) As List(Of oProductos)
        Using cmd As New MySqlCommand
            Dim resultado As New List(Of oProductos)
            ' The left joins on propiedad_producto_stk yield one row per stock item and property.
            ' An item with three properties becomes three objects with the same id, and an item
            ' with none becomes one object whose property fields keep the defaults from New.
            cmd.CommandText = "SELECT ps.id, pro.cod_bar, pro.descripcion, p.id as propiedad_id, p.nombre as propiedadnombre," _
                & "pps.observaciones as propiedadobserv, pps.valor as valor,pertenece,visibilidad,pps.fecha_hora" _
                & vbCrLf & " FROM producto_stk ps JOIN orden_producto_stk opu ON ps.id = opu.producto_stk_id " _
                 & vbCrLf & " LEFT JOIN producto pro on ps.producto_id = pro.id " _
                  & vbCrLf & " LEFT JOIN propiedad_producto_stk pps on ps.id = pps.producto_stk_id " _
                   & vbCrLf & " LEFT JOIN propiedad p on p.id = pps.propiedad_id " & vbCrLf
            With cmd
                .CommandText &= " WHERE opu.orden_id = ?orden_id "
                .Parameters.AddWithValue("?orden_id", orden_id)
                .Connection = _Conexion
            End With

            ' If the connection is closed, the adapter's Fill opens it for the query and closes it
            ' again afterwards.
            Dim da As New MySqlDataAdapter(cmd)
            Dim dt As New DataTable
            da.Fill(dt)

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim aux As New oProductos
                    ' This id is ps.id, the producto_stk row, not the producto id. ProductoStk
                    ' later loads by this value.
                    If dr("id") IsNot DBNull.Value Then aux.id = CInt(dr("id"))
                    If dr("cod_bar") IsNot DBNull.Value Then aux.cod_bar = CStr(dr("cod_bar"))
                    If dr("descripcion") IsNot DBNull.Value Then aux.descripcion = CStr(dr("descripcion"))
                    If dr("propiedad_id") IsNot DBNull.Value Then aux.propiedad_id = CInt(dr("propiedad_id"))
                    If dr("propiedadnombre") IsNot DBNull.Value Then aux.propiedadnombre = CStr(dr("propiedadnombre"))
                    If dr("propiedadobserv") IsNot DBNull.Value Then aux.propiedadobserv = CStr(dr("propiedadobserv"))
                    If dr("pertenece") IsNot DBNull.Value Then aux.pertenece = CStr(dr("pertenece"))
                    If dr("valor") IsNot DBNull.Value Then aux.valor = CStr(dr("valor"))
                    If dr("visibilidad") IsNot DBNull.Value Then aux.visibilidad = CChar(dr("visibilidad"))
                    ' The value passes through ToString and Date.Parse, so it must round-trip in
                    ' the current culture's date format.
                    If dr("fecha_hora") IsNot DBNull.Value Then aux.fecha_hora = Date.Parse(dr("fecha_hora").ToString)
                    resultado.Add(aux)
                Next
            End If
            Return resultado
        End Using
    End Function

    ''' <summary>
    ''' Counts unsold stock rows per deposit and product category for the session's branch, together
    ''' with the deposit, sector and category names.
    ''' </summary>
    Public Shared Function FillStockDeposito() As List(Of oProductos)
        Using cmd As New MySqlCommand
            Dim resultado As New List(Of oProductos)
            ' Every movement with effect INGRESO is joined, not just the latest one, and each
            ' joined row adds to count(ps.id). Grouping by d.id and p.rubro_id gives one row per
            ' deposit and category, ordered by sector and then deposit id.
            cmd.CommandText = "SELECT p.descripcion as descripcion,d.nombre as deposito,se.nombre as sector,count(ps.id) as cantidad,r.descripcion as rubro FROM producto_stk ps
 JOIN producto p ON p.id=ps.producto_id
 JOIN movimiento m ON ps.id = m.producto_stk_id
 JOIN movimiento_estado me ON me.id = m.movimiento_estado_id
 JOIN deposito d ON m.deposito_id = d.id
 JOIN sector se ON d.sector_id = se.id
 JOIN sucursal su ON se.sucursal_id = su.id
 JOIN rubro r ON r.id = p.rubro_id
 WHERE su.id = ?sucursal_id AND  me.efecto ='INGRESO' AND vendido=0 
 GROUP BY d.id,p.rubro_id
 ORDER BY sector,d.id"
            With cmd
                .Parameters.AddWithValue("?sucursal_id", ClsVariablesSesion.Instancia.Sucursal.id)
                .Connection = ClsVariablesSesion.Instancia.getConn
            End With

            Dim da As New MySqlDataAdapter(cmd)
            Dim dt As New DataTable
            da.Fill(dt)

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim aux As New oProductos
                    If dr("deposito") IsNot DBNull.Value Then aux.deposito = CStr(dr("deposito"))
                    ' MySQL returns COUNT as a 64-bit integer, and CInt narrows it to the Integer
                    ' cantidad.
                    If dr("cantidad") IsNot DBNull.Value Then aux.cantidad = CInt(dr("cantidad"))
                    If dr("sector") IsNot DBNull.Value Then aux.sector = CStr(dr("sector"))
                    If dr("rubro") IsNot DBNull.Value Then aux.rubro = CStr(dr("rubro"))
                    resultado.Add(aux)
                Next
            End If
            Return resultado
        End Using
    End Function
    ''' <summary>
    ''' Counts, per product, the unsold stock rows whose most recent movement has effect INGRESO and
    ''' lies in a deposit of the session's branch. Results are ordered by category name.
    ''' </summary>
    Public Shared Function FillStock() As List(Of oProductos)
        Using cmd As New MySqlCommand
            Dim resultado As New List(Of oProductos)
            ' The correlated subquery keeps only the latest movement per stock row by fechahora.
            ' For example, a product with four stock rows, three of which last moved with INGRESO
            ' and one with another effect, gets cantidad 3.
            cmd.CommandText = "SELECT p.descripcion as descripcion,count(ps.id) as cantidad,r.descripcion as rubro,r.id as rubroId FROM producto_stk ps
 JOIN producto p ON p.id=ps.producto_id
 JOIN movimiento m ON ps.id = m.producto_stk_id AND m.id=(SELECT id FROM movimiento WHERE producto_stk_id=ps.id ORDER BY fechahora DESC LIMIT 1)
 JOIN movimiento_estado me ON me.id = m.movimiento_estado_id
 JOIN deposito d ON m.deposito_id = d.id
 JOIN sector se ON d.sector_id = se.id
 JOIN sucursal su ON se.sucursal_id = su.id
 JOIN rubro r ON r.id = p.rubro_id
 WHERE su.id = ?sucursal_id AND  me.efecto ='INGRESO' AND vendido=0 
 GROUP BY p.id
 ORDER BY rubro"
            With cmd
                .Parameters.AddWithValue("?sucursal_id", ClsVariablesSesion.Instancia.Sucursal.id)
                .Connection = ClsVariablesSesion.Instancia.getConn
            End With

            Dim da As New MySqlDataAdapter(cmd)
            Dim dt As New DataTable
            da.Fill(dt)

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim aux As New oProductos
                    If dr("descripcion") IsNot DBNull.Value Then aux.descripcion = CStr(dr("descripcion"))
                    If dr("cantidad") IsNot DBNull.Value Then aux.cantidad = CInt(dr("cantidad"))
                    If dr("rubro") IsNot DBNull.Value Then aux.rubro = CStr(dr("rubro"))
                    If dr("rubroId") IsNot DBNull.Value Then aux.rubro_id = CInt(dr("rubroId"))
                    resultado.Add(aux)
                Next
            End If
            Return resultado
        End Using
    End Function
    ''' <summary>
    ''' Per product in stock, counts the rows whose latest movement is INGRESO, without the vendido
    ''' filter, and loads cost components and a sale price for the valuation reports.
    ''' </summary>
    Public Shared Function FillStockValorizado(Optional sucursalId As Integer = 0, Optional marca As String = "") As List(Of oProductos)
        Using cmd As New MySqlCommand
            Dim resultado As New List(Of oProductos)

            With cmd
                .CommandText &= "SELECT p.id,p.descripcion,COUNT(*) as cantidad,p.marca,r.descripcion as rubro,r.id as rubroId,su.id as sucId,su.nombre as Sucursal,ps.proveedor_id  FROM producto_stk ps
 JOIN movimiento m ON ps.id = m.producto_stk_id AND m.id=(SELECT id FROM movimiento WHERE producto_stk_id=ps.id ORDER BY fechahora DESC LIMIT 1)
 JOIN movimiento_estado me ON me.id = m.movimiento_estado_id
 JOIN deposito d ON m.deposito_id = d.id
 JOIN sector se ON d.sector_id = se.id
 JOIN sucursal su ON se.sucursal_id = su.id
JOIN producto p ON p.id=ps.producto_id
JOIN rubro r ON r.id=p.rubro_id
 WHERE me.efecto ='INGRESO'"
                ' A positive sucursalId limits the result to that branch. Zero falls back to the
                ' comma-separated branch ids of the session's company, inserted into the IN list.
                If sucursalId > 0 Then
                    .CommandText &= " AND su.id = ?sucursalId "
                    .Parameters.AddWithValue("sucursalId", sucursalId)
                Else
                    .CommandText &= " AND su.id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ")"
                End If

                ' An empty marca adds no brand filter, while any other value must equal p.marca.
                If marca.Length > 0 Then
                    .CommandText &= " AND p.marca = ?marca"
                    .Parameters.AddWithValue("marca", marca)
                End If

                ' Grouping by product puts one row per product, with sucursal and proveedor_id
                ' taken from the grouped rows.
                .CommandText &= " GROUP BY ps.producto_id"

                .Connection = ClsVariablesSesion.Instancia.getConn
            End With

            Dim da As New MySqlDataAdapter(cmd)
            Dim dt As New DataTable
            da.Fill(dt)

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim ent As New producto
                    Dim aux As New oProductos
                    If dr("id") IsNot DBNull.Value Then aux.id = CInt(dr("id"))
                    If dr("descripcion") IsNot DBNull.Value Then aux.descripcion = CStr(dr("descripcion"))
                    If dr("cantidad") IsNot DBNull.Value Then aux.cantidad = CInt(dr("cantidad"))
                    If dr("rubro") IsNot DBNull.Value Then aux.rubro = CStr(dr("rubro"))
                    If dr("rubroId") IsNot DBNull.Value Then aux.rubro_id = CInt(dr("rubroId"))
                    If dr("sucId") IsNot DBNull.Value Then aux.sucursal_id = CInt(dr("sucId"))
                    If dr("marca") IsNot DBNull.Value Then aux.marca = CStr(dr("marca"))
                    If dr("Sucursal") IsNot DBNull.Value Then aux.sucursal = CStr(dr("Sucursal"))
                    ' Cost fields and precio are loaded only when the row has a proveedor_id.
                    ' Otherwise they stay 0, and vCostoValorizado and vPrecioValorizado then give
                    ' 0.
                    If dr("proveedor_id") IsNot DBNull.Value Then
                        aux.proveedor_id = CInt(dr("proveedor_id"))
                        ' Each calculation type is matched by name through the = operator,
                        ' case-insensitive under Option Compare Text. A missing type leaves that
                        ' field at 0.
                        If aux.lstProductoCalculo.Find(Function(x) x.Tipo_producto_calculo.tipo = "COSTO BRUTO") IsNot Nothing Then aux.costoBruto = aux.lstProductoCalculo.Find(Function(x) x.Tipo_producto_calculo.tipo = "COSTO BRUTO").importe
                        If aux.lstProductoCalculo.Find(Function(x) x.Tipo_producto_calculo.tipo = "UTILIDAD") IsNot Nothing Then aux.utilidad = aux.lstProductoCalculo.Find(Function(x) x.Tipo_producto_calculo.tipo = "UTILIDAD").importe
                        If aux.lstProductoCalculo.Find(Function(x) x.Tipo_producto_calculo.tipo = "OTRO") IsNot Nothing Then aux.otro = aux.lstProductoCalculo.Find(Function(x) x.Tipo_producto_calculo.tipo = "OTRO").importe
                        If aux.lstProductoCalculo.Find(Function(x) x.Tipo_producto_calculo.tipo = "COSTO FINANCIERO") IsNot Nothing Then aux.costoFinanc = aux.lstProductoCalculo.Find(Function(x) x.Tipo_producto_calculo.tipo = "COSTO FINANCIERO").importe
                        If aux.lstProductoCalculo.Find(Function(x) x.Tipo_producto_calculo.tipo = "IVA") IsNot Nothing Then aux.iva = aux.lstProductoCalculo.Find(Function(x) x.Tipo_producto_calculo.tipo = "IVA").importe
                        If aux.lstProductoCalculo.Find(Function(x) x.Tipo_producto_calculo.tipo = "FLETE") IsNot Nothing Then aux.flete = aux.lstProductoCalculo.Find(Function(x) x.Tipo_producto_calculo.tipo = "FLETE").importe
                        ' The sale price comes from the inherited ObtenerPrecioVta over the same
                        ' calculation list, called with False, 0 and 0.
                        aux.precio = aux.ObtenerPrecioVta(aux.lstProductoCalculo, False, 0, 0)
                    End If
                    resultado.Add(aux)
                Next
            End If
            Return resultado
        End Using
    End Function
    ''' <summary>
    ''' Lists products with a computed sale price, optionally limited to one supplier, ordered by
    ''' category and brand.
    ''' </summary>
    Public Shared Function FillListaPrecios(ByVal proveedor_id As Integer) As List(Of oProductos)
        Using cmd As New MySqlCommand
            Dim resultado As New List(Of oProductos)

            With cmd
                ' The inner query turns producto_calculo rows into one column per type by summing
                ' importe. The price is round((costob × (1 + iva/100) + otro) × (1 +
                ' utilidad/100), 2). For example, costob 100, iva 21, otro 10 and utilidad 30 give
                ' (121 + 10) × 1.3 = 170.30. Flete and costo financiero do not enter this price.
                .CommandText = "SELECT descripcion,rubro,rubroId,round((costob * (1 + iva / 100) + otro) * (1 + utilidad / 100),2) as precio FROM(
 SELECT p.id as prodId,p.descripcion as descripcion,r.descripcion as rubro,r.id as rubroId,SUM(IF(tpc.tipo='COSTO BRUTO',importe,0)) as costob,SUM(IF(tpc.tipo='UTILIDAD',importe,0)) as utilidad,
 SUM(IF(tpc.tipo='IVA',importe,0)) as iva,SUM(IF(tpc.tipo='OTRO',importe,0)) as otro FROM producto p
 JOIN producto_calculo pc ON pc.producto_id=p.id
 JOIN tipo_producto_calculo tpc ON tpc.id=pc.tipo_producto_calculo_id
 JOIN rubro r ON r.id=p.rubro_id"
                ' proveedor_id 0 returns products of every supplier.
                If proveedor_id > 0 Then
                    .CommandText &= " WHERE proveedor_id=?proveedor_id"
                    .Parameters.AddWithValue("proveedor_id", proveedor_id)
                End If
                ' HAVING on the derived table removes products whose price comes out at 0. For
                ' example, a product with no COSTO BRUTO and no OTRO amounts gives 0.
                .CommandText &= " GROUP BY p.id
 ORDER BY rubro,p.marca) as t1
 HAVING precio>0"

                .Connection = ClsVariablesSesion.Instancia.getConn
            End With

            Dim da As New MySqlDataAdapter(cmd)
            Dim dt As New DataTable
            da.Fill(dt)

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim aux As New oProductos
                    If dr("descripcion") IsNot DBNull.Value Then aux.descripcion = CStr(dr("descripcion"))
                    If dr("rubro") IsNot DBNull.Value Then aux.rubro = CStr(dr("rubro"))
                    If dr("rubroId") IsNot DBNull.Value Then aux.rubro_id = CInt(dr("rubroId"))
                    If dr("precio") IsNot DBNull.Value Then aux.precio = CDec(dr("precio"))
                    resultado.Add(aux)
                Next
            End If
            Return resultado
        End Using
    End Function

    ''' <summary>
    ''' Returns one object per sold invoice line of type VENTA between Desde and Hasta, both
    ''' inclusive through BETWEEN, with the invoice's branch, date and client. Category, brand,
    ''' branch and client-category filters are optional.
    ''' </summary>
    Public Shared Function FillVendidos(ByVal Desde As DateTime, ByVal Hasta As DateTime, Optional lstRubro As List(Of rubro) = Nothing, Optional Marca As String = "", Optional SucursalID As Integer = 0, Optional lstClienteCat As List(Of cliente_categoria) = Nothing) As List(Of oProductos)
        Using cmd As New MySqlCommand
            Dim resultado As New List(Of oProductos)
            With cmd
                .CommandText = "SELECT " & producto.CAMPOS & ",f.sucursal_id,f.fecha,f.entidad_id FROM factura f
 JOIN factura_linea fl ON fl.factura_id=f.id
 JOIN producto_stk ps ON ps.id=fl.producto_stk_id
 JOIN producto p ON p.id=ps.producto_id" & vbCrLf
                Dim JoinCliente As Boolean = False
                Dim ExistsEmpty As Boolean = False
                ' The client-category joins are added only for a non-empty list, and a category
                ' with id 0 in it marks the clients that have no category.
                If lstClienteCat IsNot Nothing AndAlso lstClienteCat.Any Then
                    ExistsEmpty = lstClienteCat.Exists(Function(x) x.id = 0)
                    JoinCliente = True
                    .CommandText &= " LEFT JOIN cliente_cliente_cat ccc On ccc.entidad_id = f.entidad_id 
 LEFT JOIN cliente_categoria cc On cc.id = ccc.cliente_categoria_id "
                End If


                .CommandText &= " WHERE f.fecha between ?desde AND ?hasta AND f.tipo_factura='VENTA'"
                If SucursalID > 0 Then
                    .CommandText &= " AND f.sucursal_id=?sucursal_id"
                    .Parameters.AddWithValue("sucursal_id", SucursalID)
                Else
                    .CommandText &= " AND f.sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ")"
                End If
                If JoinCliente Then
                    Dim CategoriasInStr As String = String.Join(",", lstClienteCat.Select(Function(x) x.id).ToList)
                    ' With id 0 present, the filter also keeps invoices of clients with no
                    ' cliente_cliente_cat row. For example, ids 0 and 4 keep category 4 and those
                    ' uncategorized clients.
                    If ExistsEmpty Then
                        .CommandText &= " AND (cc.id IN (" & CategoriasInStr & ") OR ccc.cliente_categoria_id IS NULL) "
                    Else
                        .CommandText &= " AND cc.id IN (" & CategoriasInStr & ") "
                    End If
                End If
                ' Builds the category ids as "1,2,3" by appending a comma after each id and then
                ' removing the last character.
                If lstRubro IsNot Nothing Then
                    Dim rubroStr As String = ""
                    For Each rub In lstRubro
                        rubroStr &= CStr(rub.id) & ","
                    Next
                    rubroStr = rubroStr.Remove(rubroStr.Length - 1)
                    .CommandText &= " AND p.rubro_id IN (" & rubroStr & ")"
                End If
                ' Brand matching is a substring search, since the value is wrapped in % on both
                ' sides.
                If Marca.Length > 0 Then
                    .CommandText &= " AND p.marca LIKE ?marca"
                    .Parameters.AddWithValue("marca", "%" & Marca & "%")
                End If
                ' The parameters are bound by name, so adding them after the SQL text is assembled
                ' does not affect the query.
                .Parameters.AddWithValue("desde", Desde)
                .Parameters.AddWithValue("hasta", Hasta)
                .Connection = ClsVariablesSesion.Instancia.getConn
            End With

            Dim da As New MySqlDataAdapter(cmd)
            Dim dt As New DataTable
            da.Fill(dt)

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim aux As New oProductos
                    ' CargarFila fills the inherited producto fields from the columns in
                    ' producto.CAMPOS. The invoice's date is then stored in fecha_hora.
                    producto.CargarFila(dr, aux)
                    If dr("sucursal_id") IsNot DBNull.Value Then aux.sucursal_id = CInt(dr("sucursal_id"))
                    If dr("fecha") IsNot DBNull.Value Then aux.fecha_hora = Date.Parse(dr("fecha").ToString)
                    If dr("entidad_id") IsNot DBNull.Value Then aux.entidad_id = CInt(dr("entidad_id"))
                    resultado.Add(aux)
                Next
            End If
            Return resultado
        End Using
    End Function

    ''' <summary>
    ''' Returns plain producto objects for every product that has at least one lista_producto row.
    ''' </summary>
    Public Shared Function FillListByNorvera() As List(Of producto)
        Using cmd As New MySqlCommand
            Dim resultado As New List(Of producto)
            With cmd
                .CommandText = "SELECT " & producto.CAMPOS & " FROM producto p " & vbCrLf
                ' A product in several lista_producto rows would appear once per row, and GROUP BY
                ' p.id reduces that to one.
                .CommandText &= " JOIN lista_producto lp on lp.producto_id=p.id" & vbCrLf
                .CommandText &= " GROUP BY p.id"
                .Connection = ClsVariablesSesion.Instancia.getConn

            End With

            Dim da As New MySqlDataAdapter(cmd)
            Dim dt As New DataTable
            da.Fill(dt)

            ' CargarLista turns the DataTable rows into the result list.
            producto.CargarLista(dt, resultado)

            Return resultado
        End Using
    End Function

End Class
