Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A product of the catalogue (table producto): its codes, rubro, brand and price calculations.</summary>
    Public Class producto
        Inherits EntidadBase

        ''' <summary>
        ''' Column list of table producto under the alias p, for queries that name their columns
        ''' instead of selecting p.*.
        ''' </summary>
        Public Const CAMPOS As String = "p.id, p.cod_bar, p.descripcion, p.marca_id, p.rubro_id, p.padre_producto_id, p.baja, p.es_producto_stk, p.control_lote, p.stock_minimo, p.stock_maximo"

        Public Property id As Integer
        Public Property cod_bar As String = ""
        Public Property descripcion As String = ""
        Public Property marca_id As Integer
        Public Property rubro_id As Integer
        Public Property proveedor_id As Integer
        Public Property padre_producto_id As Integer
        Public Property baja As Boolean
        Public Property es_producto_stk As Boolean
        Public Property control_lote As Boolean
        Public Property stock_minimo As Decimal
        Public Property stock_maximo As Decimal
        ''' <summary>
        ''' Not a column of the query results: the second FillListByFilter overload sets it on every
        ''' product it returns, and vPrecioVta (and so precio) passes it to ObtenerPrecioVta to
        ''' choose that price list's calculations.
        ''' </summary>
        Public Property listaPrecioId As Integer
        Public Property producto_servicio_id As Integer
        Public Property modelo_id As Integer
        ''' <summary>The sale price of the calculations loaded (a price list's with its general ones).</summary>
        Public ReadOnly Property precio As Decimal
            Get
                ' Computed again on each read from lstProductoCalculo, so it follows any change to
                ' the calculations or to listaPrecioId.
                Return vPrecioVta
            End Get
        End Property
        Public Property cant_bulto_cerrado As Decimal
        Public Property descripcion_proveedor As String = ""
        Public Property cod_barra As String = ""
        Public Property productos_tipos As String = ""
        Public Property moneda_pcompra As Integer
        Public Property impuesto As Decimal
        Public Property forzado As Boolean
        Public Property requerido As Boolean
        Public Property Prioridad As Integer
        Public Property magnitud As String = ""

        Private _MarKa As marca
        ''' <summary>
        ''' The getter hands Referencia the cached field, the table name and marca_id; the setter
        ''' only replaces the cached field. Rubro, Proveedor and PadreProducto follow the same
        ''' pattern with their own ids.
        ''' </summary>
        Public Property MarKa As marca
            Get
                Return Referencia(_MarKa, "marca", marca_id)
            End Get
            Set(value As marca)
                _MarKa = value
            End Set
        End Property

        Private _Rubro As rubro
        Public Overridable Property Rubro As rubro
            Get
                Return Referencia(_Rubro, "rubro", rubro_id)
            End Get
            Set(value As rubro)
                _Rubro = value
            End Set
        End Property

        Private _lstRubro As List(Of rubro)
        ''' <summary>The rubros the product is filed under besides its own (table producto_rubro).</summary>
        Public Property lstRubro As List(Of rubro)
            Get
                ' Queried on the first read with the session connection and kept. It is keyed by
                ' ProductoId, so a subclass that overrides ProductoId reads its catalogue
                ' product's rubros. Setting Nothing makes the next read query again.
                If _lstRubro Is Nothing Then _lstRubro = Consultar(Of rubro)(ClsVariablesSesion.Instancia.getConn, "SELECT r.* FROM rubro r JOIN producto_rubro pr ON pr.rubro_id = r.id WHERE pr.producto_id = @p0 ORDER BY r.id", ProductoId)
                Return _lstRubro
            End Get
            Set(value As List(Of rubro))
                _lstRubro = value
            End Set
        End Property

        Private _Proveedor As proveedor
        Public Property Proveedor As proveedor
            Get
                Return Referencia(_Proveedor, "proveedor", proveedor_id)
            End Get
            Set(value As proveedor)
                _Proveedor = value
            End Set
        End Property

        Private _PadreProducto As producto
        Public Property PadreProducto As producto
            Get
                Return Referencia(_PadreProducto, "producto", padre_producto_id)
            End Get
            Set(value As producto)
                _PadreProducto = value
            End Set
        End Property

        Private _Receta As receta
        ''' <summary>The product's recipe; an empty one (no rows) when it has none, as its readers list its rows directly.</summary>
        Public Property Receta As receta
            Get
                ' When id is 0 or less no query runs. Either way a Nothing result is replaced by a
                ' new receta, and that empty recipe is cached as well, so the query runs at most
                ' once until the setter resets the field.
                If _Receta Is Nothing Then _Receta = If(If(id > 0, ConsultarUno(Of receta)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM receta WHERE producto_id = @p0", id), Nothing), New receta)
                Return _Receta
            End Get
            Set(value As receta)
                _Receta = value
            End Set
        End Property

        Private _lstProductoCalculo As List(Of producto_calculo)
        ''' <summary>
        ''' The child lists from here to lst_Promocion_linea all go through Hijos with their table,
        ''' the column producto_id and ProductoId, each with its own cache field that the setter
        ''' replaces.
        ''' </summary>
        Public Property lstProductoCalculo As List(Of producto_calculo)
            Get
                Return Hijos(_lstProductoCalculo, "producto_calculo", "producto_id", ProductoId)
            End Get
            Set(value As List(Of producto_calculo))
                _lstProductoCalculo = value
            End Set
        End Property

        Private _lst_PropiedadProducto As List(Of propiedad_producto)
        Public Property lst_PropiedadProducto As List(Of propiedad_producto)
            Get
                Return Hijos(_lst_PropiedadProducto, "propiedad_producto", "producto_id", ProductoId)
            End Get
            Set(value As List(Of propiedad_producto))
                _lst_PropiedadProducto = value
            End Set
        End Property

        Private _lst_Foto As List(Of foto)
        Public Property lst_Foto As List(Of foto)
            Get
                Return Hijos(_lst_Foto, "foto", "producto_id", ProductoId)
            End Get
            Set(value As List(Of foto))
                _lst_Foto = value
            End Set
        End Property

        Private _lstProductoSucursal As List(Of producto_sucursal)
        Public Property lstProductoSucursal As List(Of producto_sucursal)
            Get
                Return Hijos(_lstProductoSucursal, "producto_sucursal", "producto_id", ProductoId)
            End Get
            Set(value As List(Of producto_sucursal))
                _lstProductoSucursal = value
            End Set
        End Property

        Private _lst_Producto_cantidad As List(Of producto_cantidad)
        Public Property lst_Producto_cantidad As List(Of producto_cantidad)
            Get
                Return Hijos(_lst_Producto_cantidad, "producto_cantidad", "producto_id", ProductoId)
            End Get
            Set(value As List(Of producto_cantidad))
                _lst_Producto_cantidad = value
            End Set
        End Property

        Private _lst_Promocion_linea As List(Of promocion_linea)
        Public Property lst_Promocion_linea As List(Of promocion_linea)
            Get
                Return Hijos(_lst_Promocion_linea, "promocion_linea", "producto_id", ProductoId)
            End Get
            Set(value As List(Of promocion_linea))
                _lst_Promocion_linea = value
            End Set
        End Property

        ''' <summary>The id of the catalogue product: id here, producto_id in a stock unit.</summary>
        Protected Overridable ReadOnly Property ProductoId As Integer
            Get
                Return id
            End Get
        End Property

        Public ReadOnly Property v_Marca As String
            Get
                ' Reads through MarKa on every call; DescMarc builds on this value.
                Return MarKa.descripcion
            End Get
        End Property

        Public ReadOnly Property vCodDesc As String
            Get
                Return cod_bar & " - " & descripcion
            End Get
        End Property

        Public ReadOnly Property vLstFotos As List(Of foto)
            Get
                Return lst_Foto
            End Get
        End Property

        Public ReadOnly Property vNombreProveedorCatalogo As String
            Get
                Return Proveedor.v_ProveedorAyN
            End Get
        End Property

        ''' <summary>The suppliers' codes of the product's calculations, of Proveedor's alone when given, joined by ", ".</summary>
        Public ReadOnly Property vCodigoLegajoProveedores(Optional ByVal Proveedor As proveedor = Nothing) As String
            Get
                ' Skips blank supplier codes, keeps only those of Proveedor's calculations when it
                ' is given, and drops repeats. Example: rows "A1" (supplier 3), "A1" (supplier 5),
                ' "B2" (supplier 5) and "" give "A1, B2" with no supplier, "A1, B2" for supplier 5
                ' and "A1" for supplier 3.
                Return String.Join(", ", lstProductoCalculo.Where(Function(c) Not String.IsNullOrWhiteSpace(c.cod_bar_proveedor) AndAlso (Proveedor Is Nothing OrElse c.proveedor_id = Proveedor.id)).Select(Function(c) c.cod_bar_proveedor).Distinct())
            End Get
        End Property

        ''' <summary>The suppliers' bar codes of the product's calculations, joined by " / ".</summary>
        Public ReadOnly Property vCodBarProveedores As String
            Get
                ' Same selection as vCodigoLegajoProveedores with no supplier filter, joined by "
                ' / " instead.
                Return String.Join(" / ", lstProductoCalculo.Where(Function(c) Not String.IsNullOrWhiteSpace(c.cod_bar_proveedor)).Select(Function(c) c.cod_bar_proveedor).Distinct())
            End Get
        End Property

        ''' <summary>Units in stock: the quantities of every deposit.</summary>
        Public ReadOnly Property vCantidadStock As Decimal
            Get
                ' Sums the quantity rows as they are, so negative quantities lower the total; with
                ' no rows the sum is 0.
                Return lst_Producto_cantidad.Sum(Function(c) c.cantidad)
            End Get
        End Property

        Public ReadOnly Property vCostoBruto As Decimal
            Get
                Return Importe(lstProductoCalculo, "COSTO BRUTO")
            End Get
        End Property

        Public ReadOnly Property vPrecioVta As Decimal
            Get
                ' Retail price: no wholesale margin and no client category, only the price list in
                ' listaPrecioId (0 when none was set).
                Return ObtenerPrecioVta(lstProductoCalculo, False, 0, listaPrecioId)
            End Get
        End Property

        Public ReadOnly Property DescMarc As String
            Get
                ' Trim removes the trailing space left when the brand description is empty.
                Return (descripcion & " " & v_Marca).Trim
            End Get
        End Property

        ''' <summary>The short name of the product's unit of measure (m2, kg, ...), empty when it is sold by the unit.</summary>
        Public ReadOnly Property vMagnitudAbreviada As String
            Get
                Return magnitud
            End Get
        End Property

        Public ReadOnly Property v_CodigoBarra As String
            Get
                Return cod_bar
            End Get
        End Property

        Public ReadOnly Property v_cod_bar As String
            Get
                Return cod_bar
            End Get
        End Property

        Public ReadOnly Property marcaId As Integer
            Get
                Return marca_id
            End Get
        End Property

        ''' <summary>The product's supplier and those of its price calculations.</summary>
        Public ReadOnly Property vLstProvedores As List(Of proveedor)
            Get
                ' The argument order matters: @p0 takes ProductoId and @p1 takes proveedor_id. The
                ' OR over one proveedor table returns each supplier once, even when it is both the
                ' product's own supplier and that of several calculations.
                Return Consultar(Of proveedor)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM proveedor WHERE id = @p1 OR id IN (SELECT proveedor_id FROM producto_calculo WHERE producto_id = @p0) ORDER BY id", ProductoId, proveedor_id)
            End Get
        End Property

        Public Function vStockminimo(ByVal sucursal_id As Integer) As Decimal
            Return get_vStockminimo(sucursal_id)
        End Function

        Public Function get_vStockminimo(ByVal sucursal_id As Integer) As Decimal
            ' A branch row overrides the product-wide minimum. Example: stock_minimo 10 and a row
            ' for branch 2 with 4 gives 4 for branch 2 and 10 for any other branch.
            Dim ps = lstProductoSucursal.Find(Function(x) x.sucursal_id = sucursal_id)
            Return If(ps Is Nothing, stock_minimo, ps.stock_minimo)
        End Function

        Public Function get_vStockmaximo(ByVal sucursal_id As Integer) As Decimal
            ' The same fallback for the maximum: the branch row's value when the branch has one,
            ' else stock_maximo.
            Dim ps = lstProductoSucursal.Find(Function(x) x.sucursal_id = sucursal_id)
            Return If(ps Is Nothing, stock_maximo, ps.stock_maximo)
        End Function

        ''' <summary>The sum of the calculations of one type (COSTO BRUTO, IVA, OTRO, UTILIDAD, ...).</summary>
        Public Shared Function Importe(ByVal lstCalculo As List(Of producto_calculo), ByVal Tipo As String) As Decimal
            ' The type name is matched without regard to case, and several rows of one type add
            ' up, e.g. two UTILIDAD rows of 10 and 20 give 30. With no match the sum is 0. Each
            ' row's Tipo_producto_calculo is read.
            Return lstCalculo.Where(Function(c) String.Equals(c.Tipo_producto_calculo.tipo, Tipo, StringComparison.OrdinalIgnoreCase)).Sum(Function(c) c.importe)
        End Function

        ''' <summary>
        ''' The sale price from the calculations: (costo bruto * (1 + iva / 100) + otro) * (1 + utilidad / 100),
        ''' rounded to 2 places. With Mayorista the UTILIDAD MAYORISTA rows stand for the margin, with
        ''' ListaPrecioId &gt; 0 only the calculations of that price list count when it has any.
        ''' </summary>
        Public Function ObtenerPrecioVta(ByVal lstCalculo As List(Of producto_calculo), ByVal Mayorista As Boolean, ByVal CategoriaClienteId As Integer, ByVal ListaPrecioId As Integer) As Decimal
            ' A missing list prices at 0, and an empty one ends at 0 as well, since every Importe
            ' is then 0.
            If lstCalculo Is Nothing Then Return 0
            ' Narrows to that list's rows plus the general rows (lista_precio_id 0) only when the
            ' list has at least one row. Otherwise every row is kept, including those of other
            ' lists.
            If ListaPrecioId > 0 AndAlso lstCalculo.Exists(Function(c) c.lista_precio_id = ListaPrecioId) Then lstCalculo = lstCalculo.FindAll(Function(c) c.lista_precio_id = ListaPrecioId OrElse c.lista_precio_id = 0)
            ' The same narrowing by client category, applied to what the price list step left.
            If CategoriaClienteId > 0 AndAlso lstCalculo.Exists(Function(c) c.cliente_categoria_id = CategoriaClienteId) Then lstCalculo = lstCalculo.FindAll(Function(c) c.cliente_categoria_id = CategoriaClienteId OrElse c.cliente_categoria_id = 0)
            Dim Utilidad = Importe(lstCalculo, "UTILIDAD")
            ' Wholesale replaces the margin only when UTILIDAD MAYORISTA rows exist; otherwise the
            ' ordinary UTILIDAD stays.
            If Mayorista AndAlso lstCalculo.Exists(Function(c) c.Tipo_producto_calculo.tipo = "UTILIDAD MAYORISTA") Then Utilidad = Importe(lstCalculo, "UTILIDAD MAYORISTA")
            ' Example: costo bruto 100, IVA 21, otro 10, utilidad 30 give (100 * 1.21 + 10) * 1.30
            ' = 131 * 1.30 = 170.30. OTRO is added after the IVA, so it carries no tax but does
            ' carry the margin.
            Return Math.Round((Importe(lstCalculo, "COSTO BRUTO") * (1 + Importe(lstCalculo, "IVA") / 100) + Importe(lstCalculo, "OTRO")) * (1 + Utilidad / 100), 2)
        End Function

        Public Function ObtenerPrecioMayorista(ByVal lstCalculo As List(Of producto_calculo), ByVal ConIva As Boolean, ByVal ListaPrecioId As Integer) As Decimal
            ' ConIva takes no part in the result: it is not passed on, and ObtenerPrecioVta always
            ' applies the IVA rows.
            Return ObtenerPrecioVta(lstCalculo, True, 0, ListaPrecioId)
        End Function

        Public Function ObtenerPrecioVtaCliente(ByVal lstCalculo As List(Of producto_calculo), ByVal Cliente As cliente) As Decimal
            ' With no client the price list is 0, so no list narrowing happens.
            Return ObtenerPrecioVta(lstCalculo, False, 0, If(Cliente Is Nothing, 0, Cliente.lista_precio_id))
        End Function

        Public Function ObtenerPrecioVtaByCategoriaCliente(ByVal CategoriaClienteId As Integer) As Decimal
            ' Uses the product's own calculations instead of a list passed in.
            Return ObtenerPrecioVta(lstProductoCalculo, False, CategoriaClienteId, 0)
        End Function

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByRef _Conexion As MySqlConnection, Optional ByVal Trans As MySqlTransaction = Nothing) As List(Of producto)
            ' Selects every column of the products whose id is in Ids, with the list passed as the
            ' value of @p0.
            Return Consultar(Of producto)(_Conexion, "SELECT * FROM producto WHERE id IN (@p0)", Ids)
        End Function

        ''' <summary>The products whose SQL condition Filtro holds (alias i), ordered by Orden when given.</summary>
        Public Shared Function FillList(ByRef _Conexion As MySqlConnection, ByVal Filtro As String, ByVal Orden As String) As List(Of producto)
            ' Filtro and Orden go into the SQL as text, so they must be valid SQL that uses the
            ' alias i. An empty Filtro becomes WHERE 1, which returns every row.
            Return Consultar(Of producto)(_Conexion, "SELECT i.* FROM producto i WHERE " & If(Filtro = "", "1", Filtro) & If(Orden = "", "", " ORDER BY " & Orden))
        End Function

        ''' <summary>
        ''' Products of the given rubros (none: all) but the given ids (those already loaded with stock), active unless baja, by code,
        ''' description, brand name, brand ids and supplier, only stock products when soloStk, with a photo when
        ''' conFoto, sold at one of the branches (none: all), with a price calculation of the supplier
        ''' proveedor_calculo_id when &gt; 0, ordered by the column orden (default descripcion).
        ''' </summary>
        Public Shared Function FillListByFilter(ByRef _Conexion As MySqlConnection, ByVal lstRubroIds As List(Of Integer), ByVal lstProductoIds As List(Of Integer), ByVal cod_bar As String, ByVal descripcion As String, ByVal marca As String,
                                                ByVal lstMarcaIds As List(Of Integer), ByVal proveedor_id As Integer, ByVal baja As Integer, ByVal soloStk As Boolean, ByVal orden As String, ByVal conFoto As Boolean, ByVal lstSucursalIds As List(Of Integer), ByVal proveedor_calculo_id As Integer) As List(Of producto)
            ' Nothing goes in as the product ids because here lstProductoIds excludes products:
            ' the next line adds it as NOT IN, where FiltroProductos would have kept only those
            ' ids.
            Dim F = FiltroProductos(lstRubroIds, Nothing, cod_bar, descripcion, marca, lstMarcaIds, proveedor_id, baja, soloStk, conFoto, lstSucursalIds)
            If lstProductoIds IsNot Nothing AndAlso lstProductoIds.Any Then F.Donde("p.id NOT IN (" & F.P(lstProductoIds) & ")")
            ' Keeps products with a calculation of that supplier, whatever their own proveedor_id.
            If proveedor_calculo_id > 0 Then F.Donde("EXISTS (SELECT 1 FROM producto_calculo pc WHERE pc.producto_id = p.id AND pc.proveedor_id = " & F.P(proveedor_calculo_id) & ")")
            ' orden goes into ORDER BY as SQL text; when empty the results are ordered by
            ' p.descripcion.
            Return F.Consultar(Of producto)("SELECT p.* FROM producto p", "ORDER BY " & If(orden = "", "p.descripcion", orden), _Conexion)
        End Function

        ''' <summary>
        ''' Builds the conditions that both FillListByFilter overloads share, against the alias p.
        ''' Each value goes through F.P, whose returned text stands in the condition in place of the
        ''' value, and F.Donde adds the condition to F.
        ''' </summary>
        Private Shared Function FiltroProductos(ByVal lstRubroIds As List(Of Integer), ByVal lstProductoIds As List(Of Integer), ByVal cod_bar As String, ByVal descripcion As String, ByVal marca As String,
                                                ByVal lstMarcaIds As List(Of Integer), ByVal proveedor_id As Integer, ByVal baja As Integer, ByVal soloStk As Boolean, ByVal conFoto As Boolean, ByVal lstSucursalIds As List(Of Integer)) As Filtro
            Dim F As New Filtro
            ' Always added: any nonzero baja selects dropped products (1), and 0 selects active
            ' ones.
            F.Donde("p.baja = " & F.P(If(baja <> 0, 1, 0)))
            ' Nothing and an empty list both mean no rubro restriction; the other lists below work
            ' the same way.
            If lstRubroIds IsNot Nothing AndAlso lstRubroIds.Any Then F.Donde("p.rubro_id IN (" & F.P(lstRubroIds) & ")")
            If lstProductoIds IsNot Nothing AndAlso lstProductoIds.Any Then F.Donde("p.id IN (" & F.P(lstProductoIds) & ")")
            If cod_bar <> "" Then F.Donde("p.cod_bar = " & F.P(cod_bar))
            ' Substring match: "tor" finds "Motor" and "Tornillo".
            If descripcion <> "" Then F.Donde("p.descripcion LIKE CONCAT('%', " & F.P(descripcion) & ", '%')")
            ' Matches brands by part of their name through a subquery, so it can also find
            ' products of several brands.
            If marca <> "" Then F.Donde("p.marca_id IN (SELECT id FROM marca WHERE descripcion LIKE CONCAT('%', " & F.P(marca) & ", '%'))")
            If lstMarcaIds IsNot Nothing AndAlso lstMarcaIds.Any Then F.Donde("p.marca_id IN (" & F.P(lstMarcaIds) & ")")
            ' The supplier is taken from the price calculations, not from the product's
            ' proveedor_id column.
            If proveedor_id > 0 Then F.Donde("p.id IN (SELECT producto_id FROM producto_calculo WHERE proveedor_id = " & F.P(proveedor_id) & ")")
            If soloStk Then F.Donde("p.es_producto_stk")
            If conFoto Then F.Donde("EXISTS (SELECT 1 FROM foto WHERE foto.producto_id = p.id)")
            ' Keeps products with a producto_sucursal row for any of the branches.
            If lstSucursalIds IsNot Nothing AndAlso lstSucursalIds.Any Then F.Donde("EXISTS (SELECT 1 FROM producto_sucursal s WHERE s.producto_id = p.id AND s.sucursal_id IN (" & F.P(lstSucursalIds) & "))")
            Return F
        End Function

        ''' <summary>
        ''' Products by code, description (or texto against code and description), brand, supplier (or
        ''' suppliers), a supplier's bar code, rubro ids ("3,7"; "" all) and baja (0 active, else dropped), of
        ''' the parent product, stock products only, with or without a photo, of the branch, with stock in the
        ''' deposits (none: any) when conStock, at most limite rows when &gt; 0; priced with the list lista_precio_id.
        ''' </summary>
        Public Shared Function FillListByFilter(ByRef _Conexion As MySqlConnection, Optional ByVal cod_bar As String = "", Optional ByVal descripcion As String = "", Optional ByVal marca As String = "", Optional ByVal proveedor_id As Integer = 0,
                                                Optional ByVal cod_bar_proveedor As String = "", Optional ByVal lstMarcaIds As List(Of Integer) = Nothing, Optional ByVal rubroIds As String = "", Optional ByVal baja As Integer = 0,
                                                Optional ByVal padre_producto_id As Integer = 0, Optional ByVal soloStk As Boolean = False, Optional ByVal sucursal_id As Integer = 0, Optional ByVal conFoto As Boolean = False, Optional ByVal sinFoto As Boolean = False,
                                                Optional ByVal lstProductoIds As List(Of Integer) = Nothing, Optional ByVal fechaAltaDesde As Date = Nothing, Optional ByVal modificados As Boolean = False, Optional ByVal lstRubroIds As List(Of Integer) = Nothing,
                                                Optional ByVal fechaModifDesde As Date = Nothing, Optional ByVal orden As String = "", Optional ByVal limite As Integer = 0, Optional ByVal texto As String = "", Optional ByVal conStock As Boolean = False,
                                                Optional ByVal lstDepositoIds As List(Of Integer) = Nothing, Optional ByVal lstProveedorIds As List(Of Integer) = Nothing, Optional ByVal lista_precio_id As Integer = 0) As List(Of producto)
            ' Splits a comma list, skipping empty parts: "3,7," gives 3 and 7. A part that is not
            ' a number makes CInt throw.
            Dim Rubros = If(String.IsNullOrWhiteSpace(rubroIds), New List(Of Integer), rubroIds.Split(","c).Where(Function(r) r.Trim <> "").Select(Function(r) CInt(r)).ToList)
            ' The ids from rubroIds and lstRubroIds are merged, so a product in a rubro from
            ' either source passes.
            If lstRubroIds IsNot Nothing Then Rubros.AddRange(lstRubroIds)
            ' A single branch id becomes a one-element list, and 0 means no branch filter.
            Dim F = FiltroProductos(Rubros, lstProductoIds, cod_bar, descripcion, marca, lstMarcaIds, proveedor_id, baja, soloStk, conFoto, If(sucursal_id > 0, New List(Of Integer) From {sucursal_id}, Nothing))
            If padre_producto_id > 0 Then F.Donde("p.padre_producto_id = " & F.P(padre_producto_id))
            If cod_bar_proveedor <> "" Then F.Donde("EXISTS (SELECT 1 FROM producto_calculo pc WHERE pc.producto_id = p.id AND pc.cod_bar_proveedor = " & F.P(cod_bar_proveedor) & ")")
            If sinFoto Then F.Donde("NOT EXISTS (SELECT 1 FROM foto WHERE foto.producto_id = p.id)")
            ' Matches texto as the exact code or as part of the description. The description test
            ' reuses texto's parameter instead of adding one: it is written as @p plus the index
            ' of the last entry in F.Valores, the one F.P has just added.
            If texto <> "" Then F.Donde("(p.cod_bar = " & F.P(texto) & " OR p.descripcion LIKE CONCAT('%', @p" & (F.Valores.Count - 1) & ", '%'))")
            If lstProveedorIds IsNot Nothing AndAlso lstProveedorIds.Any Then F.Donde("p.id IN (SELECT producto_id FROM producto_calculo WHERE proveedor_id IN (" & F.P(lstProveedorIds) & "))")
            ' Keeps products with a positive quantity in some deposit, or in one of lstDepositoIds
            ' when that list has entries.
            If conStock Then F.Donde("EXISTS (SELECT 1 FROM producto_cantidad c WHERE c.producto_id = p.id AND c.cantidad > 0" &
                                     If(lstDepositoIds IsNot Nothing AndAlso lstDepositoIds.Any, " AND c.deposito_id IN (" & F.P(lstDepositoIds) & ")", "") & ")")
            ' The LIMIT comes after the ORDER BY, so with limite 20 the first 20 rows by the
            ' chosen order are returned.
            Dim Lista = F.Consultar(Of producto)("SELECT p.* FROM producto p", "ORDER BY " & If(orden = "", "p.descripcion", orden) & If(limite > 0, " LIMIT " & limite, ""), _Conexion)
            ' Sets the price list on each result so that precio and vPrecioVta price with it.
            Lista.ForEach(Sub(x) x.listaPrecioId = lista_precio_id)
            Return Lista
        End Function

        ''' <summary>Products with stock (units unsold in stock or quantities above 0) whose calculations are in one of the currencies.</summary>
        Public Shared Function FillListConStock(ByRef _Conexion As MySqlConnection, ByVal lstMonedaIds As List(Of Integer), ByVal TipoCalculo As String, ByVal Filtro As String) As List(Of producto)
            ' DISTINCT is needed because the join gives one row per calculation in the listed
            ' currencies. Only active products count, with stock either as a positive quantity in
            ' a deposit or as an unsold stock unit.
            Return Consultar(Of producto)(_Conexion, "SELECT DISTINCT p.* FROM producto p JOIN producto_calculo pc ON pc.producto_id = p.id
 WHERE pc.moneda_id IN (@p0) AND NOT p.baja AND (EXISTS (SELECT 1 FROM producto_cantidad c WHERE c.producto_id = p.id AND c.cantidad > 0)
 OR EXISTS (SELECT 1 FROM producto_stk ps WHERE ps.producto_id = p.id AND NOT ps.vendido))", lstMonedaIds)
        End Function

        ''' <summary>
        ''' The bundles that Cantidad fills: Cantidad over the units a bundle holds, the value of the product's
        ''' property named in the parameter PROPIEDAD BULTO; 0 when the product has none.
        ''' </summary>
        Public ReadOnly Property vCantBultos(Cantidad As Decimal) As Decimal
            Get
                ' The parameter holds a comma-separated list of property names, read with its
                ' default and description. The names are uppercased and trimmed so that the lookup
                ' below ignores case and spaces.
                Dim Nombres = parametro.GetValor("PROPIEDAD BULTO", "m2 por CAJA,UNIDAD POR CAJA", "Indicar, separadas por coma, los nombres de las propiedades que permiten indicar la cantidad unitaria por cada bulto. Ej: m2 por CAJA,Metros por Rollo, etc.").ToUpper.Split(","c).Select(Function(x) x.Trim).ToList
                ' The first property whose name is one of those names is used.
                Dim Prop = lst_PropiedadProducto.Find(Function(p) Nombres.Contains(p.vNombreProp.ToUpper.Trim))
                ' Val reads the leading number of the value with "." as the decimal point, so "2.5
                ' m2" gives 2.5, and text that does not start with a number gives 0.
                Dim PorBulto = If(Prop Is Nothing, 0D, CDec(Val(Prop.valor)))
                ' Example: Cantidad 10 with 2.5 units per bundle gives 4 bundles. A per-bundle
                ' value of 0 returns 0 instead of dividing by zero.
                Return If(PorBulto = 0, 0D, Cantidad / PorBulto)
            End Get
        End Property

        ''' <summary>The wholesale sale price (UTILIDAD MAYORISTA margin) of the price list ListaPrecioId (0: any).</summary>
        Public Function vPrecioMayoristaPc(Optional ByVal ListaPrecioId As Integer = 0) As Decimal
            ' Uses the product's loaded calculations; with ListaPrecioId 0 no price list narrowing
            ' happens.
            Return ObtenerPrecioMayorista(lstProductoCalculo, True, ListaPrecioId)
        End Function

    End Class

End Namespace
