Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A stock unit or lot of a product (table producto_stk). It is a producto: DatosFromProducto copies the
    ''' catalogue fields of its Producto into the inherited members, while id stays the unit's own id.
    ''' </summary>
    Public Class producto_stk
        Inherits producto

        ''' <summary>
        ''' The catalogue product's key, while the inherited id stays the unit's own id.
        ''' </summary>
        Public Property producto_id As Integer
        Public Property cantidad As Decimal
        Public Property vendido As Boolean
        Public Property lote As String = ""
        Public Property producto_unidad_t As String = ""
        Public Property detalle_id As Integer
        Public Property utilidad As Decimal
        Public Property costo As Decimal
        Public Property porcentaje As Decimal

        Private _Producto As producto
        Public Property Producto As producto
            Get
                Return Referencia(_Producto, "producto", producto_id)
            End Get
            Set(value As producto)
                _Producto = value
            End Set
        End Property

        ''' <summary>The category of its product.</summary>
        Public Overrides Property Rubro As rubro
            Get
                ' Reading or setting goes through Producto, loading it when unset; setting changes
                ' the shared product object, not the unit.
                Return Producto.Rubro
            End Get
            Set(value As rubro)
                Producto.Rubro = value
            End Set
        End Property

        Private _lst_Movimiento As List(Of movimiento)
        Public Property lst_Movimiento As List(Of movimiento)
            Get
                ' Loads the movements whose producto_stk_id is this unit's id; vUltimoMovimiento
                ' and the deposit properties depend on this list.
                Return Hijos(_lst_Movimiento, "movimiento", "producto_stk_id", id)
            End Get
            Set(value As List(Of movimiento))
                _lst_Movimiento = value
            End Set
        End Property

        Private _lst_CostoMaterial As List(Of costo_material)
        Public Property lst_CostoMaterial As List(Of costo_material)
            Get
                Return Hijos(_lst_CostoMaterial, "costo_material", "producto_stk_id", id)
            End Get
            Set(value As List(Of costo_material))
                _lst_CostoMaterial = value
            End Set
        End Property

        Private _lst_PropiedadProducto_stk As List(Of propiedad_producto_stk)
        Public Property lst_PropiedadProducto_stk As List(Of propiedad_producto_stk)
            Get
                Return Hijos(_lst_PropiedadProducto_stk, "propiedad_producto_stk", "producto_stk_id", id)
            End Get
            Set(value As List(Of propiedad_producto_stk))
                _lst_PropiedadProducto_stk = value
            End Set
        End Property

        ''' <summary>The property values recorded for the unit between Desde and Hasta.</summary>
        Public Function v_lstPropiedadesProductoStk(ByVal Desde As Date, ByVal Hasta As Date) As List(Of propiedad_producto_stk)
            ' BETWEEN includes both ends: with Hasta at 00:00 of day 10, values at 09:00 of day 10
            ' are left out.
            Return Consultar(Of propiedad_producto_stk)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM propiedad_producto_stk WHERE producto_stk_id = @p0 AND fecha_hora BETWEEN @p1 AND @p2 ORDER BY fecha_hora, id", id, Desde, Hasta)
        End Function

        Private _vNpComboPadre As producto_stk
        ''' <summary>The kit this unit was taken out of (see producto_stk_conversion), an empty unit (id 0) when none.</summary>
        Public Property vNpComboPadre As producto_stk
            Get
                ' Creates an empty unit on first read and keeps it, so callers can read
                ' vNpComboPadre.id (0 when none) without a null check.
                If _vNpComboPadre Is Nothing Then _vNpComboPadre = New producto_stk
                Return _vNpComboPadre
            End Get
            Set(value As producto_stk)
                _vNpComboPadre = value
            End Set
        End Property

        ''' <summary>
        ''' Code reading ProductoId through the producto type gets the catalogue product id here,
        ''' not the unit's id.
        ''' </summary>
        Protected Overrides ReadOnly Property ProductoId As Integer
            Get
                Return producto_id
            End Get
        End Property

        Public ReadOnly Property v_stk_id As Integer
            Get
                Return id
            End Get
        End Property

        Private _v_EsCombo As Boolean?
        ''' <summary>Whether the unit is a kit: the alta of conversion rows whose bajas are its parts.</summary>
        Public ReadOnly Property v_EsCombo As Boolean
            Get
                ' Computed once and cached: an unsaved unit (id 0) is False with no query;
                ' otherwise it counts conversion rows naming it as alta. Later conversions are not
                ' seen by this object.
                If _v_EsCombo Is Nothing Then _v_EsCombo = id > 0 AndAlso CInt(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT COUNT(*) FROM producto_stk_conversion WHERE producto_stk_alta_id = @p0", id)) > 0
                Return _v_EsCombo.Value
            End Get
        End Property

        Public ReadOnly Property v_CodigoBarra As String
            Get
                ' The unit's own code wins unless blank or whitespace, when the product's code is
                ' used.
                Return If(String.IsNullOrWhiteSpace(cod_bar), Producto.cod_bar, cod_bar)
            End Get
        End Property

        Public ReadOnly Property v_detalle As String
            Get
                ' With lote "L1" this gives the description followed by " - Lote L1"; an empty
                ' lote adds nothing.
                Return Producto.descripcion & If(lote = "", "", " - Lote " & lote)
            End Get
        End Property

        Public ReadOnly Property v_cantidad_porcentaje As String
            Get
                ' cantidad 5 and porcentaje 20 give "5 (20%)"; porcentaje 0 or less gives just
                ' "5".
                Return If(porcentaje > 0, String.Format("{0} ({1}%)", cantidad, porcentaje), cantidad.ToString())
            End Get
        End Property

        Public ReadOnly Property v_PrecioPublico As Decimal
            Get
                ' Uses the unit's lstProductoCalculo, which CargarRelaciones fills; without it the
                ' price rests on whatever list the unit holds.
                Return Producto.ObtenerPrecioVta(lstProductoCalculo, False, 0, 0)
            End Get
        End Property

        Public ReadOnly Property v_CostoVariable As Decimal
            Get
                ' Sums v_costo over the unit's material costs; no rows gives 0.
                Return lst_CostoMaterial.Sum(Function(c) c.v_costo)
            End Get
        End Property

        Public ReadOnly Property vUtilidad As Decimal
            Get
                ' Reads the UTILIDAD component from the calculation list, not the utilidad field
                ' of the row.
                Return Importe(lstProductoCalculo, "UTILIDAD")
            End Get
        End Property

        ''' <summary>The unit's latest movement, a new movimiento when it has none.</summary>
        Public ReadOnly Property vUltimoMovimiento As movimiento
            Get
                ' Ties in fechahora are broken by the higher id, the same order EN_STOCK uses to
                ' pick the latest movement.
                Return If(lst_Movimiento.OrderBy(Function(m) m.fechahora).ThenBy(Function(m) m.id).LastOrDefault(), New movimiento)
            End Get
        End Property

        Public ReadOnly Property vUltimoDeposito As deposito
            Get
                ' Each read re-sorts the movement list; with no movements it goes through a new,
                ' unsaved movimiento.
                Return vUltimoMovimiento.Deposito
            End Get
        End Property

        Public ReadOnly Property v_Deposito As String
            Get
                Return vUltimoDeposito.nombre
            End Get
        End Property

        Public ReadOnly Property v_deposito_id As Integer
            Get
                ' 0 when the unit has no movements, since the new movimiento keeps the Integer
                ' default.
                Return vUltimoMovimiento.deposito_id
            End Get
        End Property

        ''' <summary>Copies the catalogue fields of Producto into this unit.</summary>
        Public Sub DatosFromProducto()
            ' Loads Producto through Referencia when it has not been set; the inherited id is left
            ' alone so the unit keeps its own key.
            With Producto
                cod_bar = .cod_bar
                descripcion = .descripcion
                marca_id = .marca_id
                rubro_id = .rubro_id
                ' The unit's own supplier is kept; the product's is used only when the unit has
                ' none.
                If proveedor_id = 0 Then proveedor_id = .proveedor_id
                control_lote = .control_lote
                stock_minimo = .stock_minimo
                stock_maximo = .stock_maximo
            End With
        End Sub

        ''' <summary>Loads the unit Id into this object.</summary>
        Public Sub FillByproducto_stk(ByVal Id As Integer, ByRef _Conexion As MySqlConnection)
            Dim Dt = Tabla(_Conexion, "SELECT * FROM producto_stk WHERE id = @p0", Id)
            ' Mapping must come first, since DatosFromProducto needs the producto_id from the row;
            ' when no row matches, the object is left as it was.
            If Dt.Rows.Count > 0 Then Mapeo.Cargar(Dt.Rows(0), Me) : DatosFromProducto()
        End Sub

        ''' <summary>
        ''' Loads all distinct products in one query instead of one per unit, then copies their
        ''' fields into each unit.
        ''' </summary>
        Private Shared Function Completar(ByVal Lista As List(Of producto_stk)) As List(Of producto_stk)
            Dim Productos = producto.FillListByIds(Lista.Select(Function(p) p.producto_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            For Each ps In Lista
                ' Copied to a local so the lambda below compares against this unit's value.
                Dim pid = ps.producto_id
                ' A unit whose product is not found gets an empty producto, so DatosFromProducto
                ' does not fail and the unit's catalogue fields become defaults.
                ps.Producto = If(Productos.Find(Function(p) p.id = pid), New producto)
                ps.DatosFromProducto()
            Next
            Return Lista
        End Function

        ''' <summary>
        ''' Shadows hides producto.FillListByIds; a call made through the producto type still runs
        ''' the base version.
        ''' </summary>
        Public Shared Shadows Function FillListByIds(ByVal Ids As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of producto_stk)
            Return Completar(Consultar(Of producto_stk)(_Conexion, "SELECT * FROM producto_stk WHERE id IN (@p0)", Ids))
        End Function

        ''' <summary>Attaches to each unit its product and the product's calculations.</summary>
        Public Shared Sub CargarRelaciones(ByVal Lista As List(Of producto_stk))
            ' The calculations for every distinct product are fetched in one query before the
            ' products are attached.
            Dim Calculos = producto_calculo.FillListByProductoIds(Lista.Select(Function(p) p.producto_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            Completar(Lista)
            For Each ps In Lista
                Dim pid = ps.producto_id
                ps.Producto.lstProductoCalculo = Calculos.FindAll(Function(c) c.producto_id = pid)
                ' The unit holds the same list object as its product, so changes through either
                ' are seen by both.
                ps.lstProductoCalculo = ps.Producto.lstProductoCalculo
            Next
        End Sub

        ''' <summary>
        ''' Joins each unit to its latest movement only (latest fechahora, then highest id), and
        ''' keeps it when that movement's state has efecto INGRESO and it is not sold; units without
        ''' movements drop out. The text starts with " FROM" so callers prepend their SELECT list.
        ''' </summary>
        Private Const EN_STOCK As String = " FROM producto_stk ps JOIN producto p ON p.id = ps.producto_id
 JOIN movimiento m ON m.producto_stk_id = ps.id AND m.id = (SELECT id FROM movimiento WHERE producto_stk_id = ps.id ORDER BY fechahora DESC, id DESC LIMIT 1)
 JOIN movimiento_estado me ON me.id = m.movimiento_estado_id
 JOIN deposito d ON d.id = m.deposito_id JOIN sector se ON se.id = d.sector_id
 WHERE me.efecto = 'INGRESO' AND NOT ps.vendido"

        ''' <summary>The stock by product and deposit (producto_id, deposito_id, cantidad): the quantities and the units in stock.</summary>
        Public Const EXISTENCIAS As String = "(SELECT producto_id, deposito_id, cantidad FROM producto_cantidad UNION ALL SELECT ps.producto_id, m.deposito_id, ps.cantidad" & EN_STOCK & ")"

        ''' <summary>
        ''' The unsold units whose latest movement is an INGRESO into a deposit of the branch (0: any),
        ''' of the rubros "3,7" ("" all), of the supplier and deposit when &gt; 0; propios leaves out the
        ''' consigned units and sums the units of a product in one row (the stock-minimum reports read it
        ''' so), tipoDeposito ("VENTA", ...) keeps the deposits of that kind ("" any).
        ''' </summary>
        Public Shared Function FillStockListByLstRubro(ByVal Rubros As String, ByVal sucursal_id As Integer, Optional ByVal propios As Boolean = False, Optional ByVal conBaja As Boolean = False,
                                                       Optional ByVal tipoDeposito As String = "", Optional ByVal proveedor_id As Integer = 0, Optional ByVal deposito_id As Integer = 0) As List(Of producto_stk)
            ' With propios, each product becomes one row: units 12 (cantidad 2) and 15 (cantidad
            ' 3) of product 4 give id 12 and cantidad 5, and the other unit columns keep their
            ' defaults.
            Dim Sql = "SELECT " & If(propios, "MIN(ps.id) AS id, ps.producto_id, SUM(ps.cantidad) AS cantidad", "ps.*") & EN_STOCK
            If Not String.IsNullOrWhiteSpace(Rubros) Then Sql &= " AND p.rubro_id IN (@p0)"
            If sucursal_id > 0 Then Sql &= " AND se.sucursal_id = @p1"
            If propios Then Sql &= " AND m.propio"
            If Not conBaja Then Sql &= " AND NOT p.baja"
            If tipoDeposito <> "" Then Sql &= " AND d.tipo = @p2"
            If proveedor_id > 0 Then Sql &= " AND ps.proveedor_id = @p3"
            If deposito_id > 0 Then Sql &= " AND d.id = @p4"
            ' GROUP BY must come after every WHERE condition, so it is appended last.
            If propios Then Sql &= " GROUP BY ps.producto_id"
            ' The values go in @p0 to @p4 order even when their filters are absent.
            Return Completar(Consultar(Of producto_stk)(ClsVariablesSesion.Instancia.getConn, Sql, Ids(Rubros), sucursal_id, tipoDeposito, proveedor_id, deposito_id))
        End Function

        ''' <summary>One empty unit (cantidad 0) per active product of the rubros that is not in ConStock.</summary>
        Public Shared Function FillSinStockListByLstRubro(ByVal ConStock As List(Of Integer), ByVal Rubros As String, ByVal sucursal_id As Integer) As List(Of producto_stk)
            ' id 0 marks the rows as unsaved placeholders; when ConStock is empty the NOT IN
            ' clause is dropped.
            Dim Lista = Consultar(Of producto_stk)(ClsVariablesSesion.Instancia.getConn, "SELECT 0 AS id, p.id AS producto_id FROM producto p WHERE NOT p.baja AND p.rubro_id IN (@p0)" &
                                                   If(ConStock.Any, " AND p.id NOT IN (@p1)", ""), Ids(Rubros), ConStock)
            Return Completar(Lista)
        End Function

        ''' <summary>
        ''' Units in stock (with sinStock, also the sold ones and those that left) by description,
        ''' brand name, product code or supplier's code, rubros "3,7", branch, supplier, deposit, product, lot and
        ''' the whole days of their entry (Date.MinValue: any); propios leaves out the consigned units. The first
        ''' and the pNN arguments are the screens' other options, which the query leaves aside.
        ''' </summary>
        Public Shared Function FillListByParameters(ByVal p1 As Boolean, Optional ByVal descripcion As String = "", Optional ByVal marca As String = "", Optional ByVal cod_bar As String = "", Optional ByVal Rubros As String = "",
                                                    Optional ByVal cod_bar_proveedor As String = "", Optional ByVal sucursal_id As Integer = 0, Optional ByVal proveedor_id As Integer = 0, Optional ByVal deposito_id As Integer = 0,
                                                    Optional ByVal propios As Boolean = True, Optional ByVal producto_id As Integer = 0, Optional ByVal lote As String = "", Optional ByVal sinStock As Boolean = False,
                                                    Optional ByVal p14 As Boolean = False, Optional ByVal p15 As Object = Nothing, Optional ByVal p16 As String = "", Optional ByVal p17 As Integer = 0, Optional ByVal p18 As Integer = 0,
                                                    Optional ByVal p19 As Object = Nothing, Optional ByVal p20 As Boolean = False, Optional ByVal p21 As Object = Nothing, Optional ByVal p22 As Boolean = False, Optional ByVal p23 As Object = Nothing,
                                                    Optional ByVal fechaDesde As Date = Nothing, Optional ByVal fechaHasta As Date = Nothing, Optional ByVal p26 As Boolean = False, Optional ByVal p27 As Integer = 0, Optional ByVal p28 As Boolean = False,
                                                    Optional ByVal p29 As Decimal = 0, Optional ByVal p30 As Object = Nothing, Optional ByVal p31 As Object = Nothing) As List(Of producto_stk)
            ' Each value enters the SQL through F.P, and F.Donde adds one condition; F.Consultar
            ' runs the text with them.
            Dim F As New Filtro
            ' With sinStock the units still join only their latest movement, but its state and
            ' vendido no longer filter.
            If Not sinStock Then F.Donde("me.efecto = 'INGRESO' AND NOT ps.vendido")
            If descripcion <> "" Then F.Donde("p.descripcion LIKE CONCAT('%', " & F.P(descripcion) & ", '%')")
            If marca <> "" Then F.Donde("p.marca = " & F.P(marca))
            Dim Codigos As New List(Of String)
            ' The same value is bound twice: it matches the unit's own code or the product's code.
            If cod_bar <> "" Then Codigos.Add("ps.cod_bar = " & F.P(cod_bar) & " OR p.cod_bar = " & F.P(cod_bar))
            If cod_bar_proveedor <> "" Then Codigos.Add("EXISTS (SELECT 1 FROM producto_calculo pc WHERE pc.producto_id = p.id AND pc.cod_bar_proveedor = " & F.P(cod_bar_proveedor) & ")")
            ' The code conditions are ORed inside parentheses, so either code can match while
            ' every other filter still applies.
            If Codigos.Count > 0 Then F.Donde("(" & String.Join(" OR ", Codigos) & ")")
            If Not String.IsNullOrWhiteSpace(Rubros) Then F.Donde("p.rubro_id IN (" & F.P(Ids(Rubros)) & ")")
            If sucursal_id > 0 Then F.Donde("se.sucursal_id = " & F.P(sucursal_id))
            If proveedor_id > 0 Then F.Donde("ps.proveedor_id = " & F.P(proveedor_id))
            If deposito_id > 0 Then F.Donde("d.id = " & F.P(deposito_id))
            If propios Then F.Donde("m.propio")
            If producto_id > 0 Then F.Donde("p.id = " & F.P(producto_id))
            If lote <> "" Then F.Donde("ps.lote = " & F.P(lote))
            ' Time of day is dropped, so the range starts at 00:00 of fechaDesde.
            If fechaDesde > Date.MinValue Then F.Donde("ps.fecha_alta >= " & F.P(fechaDesde.Date))
            ' Adding a day keeps all of the last day: fechaHasta on day 10 gives "< day 11 00:00",
            ' which still takes 23:59 of day 10.
            If fechaHasta > Date.MinValue Then F.Donde("ps.fecha_alta < " & F.P(fechaHasta.Date.AddDays(1)))
            ' Strips EN_STOCK's WHERE so that Filtro supplies every condition; the text must match
            ' EN_STOCK exactly, or the stock condition stays and sinStock stops working.
            Return Completar(F.Consultar(Of producto_stk)("SELECT ps.*" & EN_STOCK.Replace(" WHERE me.efecto = 'INGRESO' AND NOT ps.vendido", "")))
        End Function

        ''' <summary>The unsold units of the products in the deposits given (none: any).</summary>
        Public Shared Function FillListInventario(ByRef _Conexion As MySqlConnection, ByVal lstProductoIds As List(Of Integer), ByVal lstDepositoIds As List(Of Integer), ByVal cod_bar As String, ByVal sucursal_id As Integer, ByVal Trans As MySqlTransaction) As List(Of producto_stk)
            Dim Sql = "SELECT ps.*" & EN_STOCK & " AND ps.producto_id IN (@p0)"
            ' A null or empty deposit list leaves the deposit filter off, so any deposit counts.
            If lstDepositoIds IsNot Nothing AndAlso lstDepositoIds.Any Then Sql &= " AND d.id IN (@p1)"
            If cod_bar <> "" Then Sql &= " AND ps.cod_bar = @p2"
            If sucursal_id > 0 Then Sql &= " AND se.sucursal_id = @p3"
            Return Completar(Consultar(Of producto_stk)(_Conexion, Sql, lstProductoIds, lstDepositoIds, cod_bar, sucursal_id))
        End Function

        ''' <summary>"3,7," as a list of ids.</summary>
        Private Shared Function Ids(ByVal Texto As String) As List(Of Integer)
            ' "3,7," gives 3 and 7; Nothing or "" gives an empty list, and a non-numeric entry
            ' makes CInt throw.
            Return If(Texto, "").Split(","c).Where(Function(t) t.Trim <> "").Select(Function(t) CInt(t)).ToList
        End Function

    End Class

End Namespace
