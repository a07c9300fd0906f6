Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A work order (table orden): the client's product that comes in, the jobs, materials and spare parts
    ''' it takes, its trips between branches and workshops (orden_linea) and its state.
    ''' </summary>
    Public Class orden
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nro_orden As String = ""
        Public Property numero As String = ""
        Public Property fecha_hora As Date
        Public Property fecha_compromiso As Date
        Public Property fecha_trabajo As Date
        Public Property cliente_id As Integer
        Public Property cliente_sucursal_id As Integer
        Public Property sucursal_id As Integer
        Public Property usuario_id As Integer
        Public Property equipo_id As Integer
        Public Property vehiculo_id As Integer
        Public Property estado As String = ""
        Public Property garantia As Boolean
        Public Property anticipo As Decimal
        Public Property observaciones As String = ""
        Public Property observacion_proveedor As String = ""
        ''' <summary>
        ''' Starts as an empty list and nothing in this class loads it from the database.
        ''' </summary>
        Public Property lst_FacturaLinea As New List(Of factura_linea)

        Private _Cliente As cliente
        Public Property Cliente As cliente
            Get
                ' A positive cliente_id is looked up as an entity id; with 0, or when the lookup
                ' returns Nothing, a blank cliente is cached, so later reads run no query.
                If _Cliente Is Nothing Then _Cliente = If(If(cliente_id > 0, cliente.GetByEntidadId(cliente_id), Nothing), New cliente)
                If _Cliente Is Nothing Then _Cliente = If(cliente.FillListByClienteIds(New List(Of Integer) From {cliente_id}, ClsVariablesSesion.Instancia.getConn).FirstOrDefault, New cliente)
                Return _Cliente
            End Get
            Set(value As cliente)
                _Cliente = value
            End Set
        End Property

        Private _ClienteSucursal As cliente_sucursal
        Public Property ClienteSucursal As cliente_sucursal
            Get
                Return Referencia(_ClienteSucursal, "cliente_sucursal", cliente_sucursal_id)
            End Get
            Set(value As cliente_sucursal)
                _ClienteSucursal = value
            End Set
        End Property

        Private _Sucursal As sucursal
        Public Property Sucursal As sucursal
            Get
                Return Referencia(_Sucursal, "sucursal", sucursal_id)
            End Get
            Set(value As sucursal)
                _Sucursal = value
            End Set
        End Property

        Private _Usuario As usuario
        Public Property Usuario As usuario
            Get
                ' Same pattern as Cliente: a blank usuario when usuario_id is 0 or the lookup
                ' returns Nothing, cached after the first read.
                If _Usuario Is Nothing Then _Usuario = If(If(usuario_id > 0, usuario.GetById(usuario_id), Nothing), New usuario)
                Return _Usuario
            End Get
            Set(value As usuario)
                _Usuario = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the same cached instance as Usuario.
        ''' </summary>
        Public ReadOnly Property v_Usuario As usuario
            Get
                Return Usuario
            End Get
        End Property

        Private _Equipo As equipo
        Public Property Equipo As equipo
            Get
                Return Referencia(_Equipo, "equipo", equipo_id)
            End Get
            Set(value As equipo)
                _Equipo = value
            End Set
        End Property

        Private _Vehiculo As vehiculo
        Public Property Vehiculo As vehiculo
            Get
                Return Referencia(_Vehiculo, "vehiculo", vehiculo_id)
            End Get
            Set(value As vehiculo)
                _Vehiculo = value
            End Set
        End Property

        Private _lst_OrdenLinea As List(Of orden_linea)
        ''' <summary>The order's trips and states, in time order.</summary>
        Public Property lst_OrdenLinea As List(Of orden_linea)
            Get
                ' Sorting by fechahora then id makes the last element the latest step, with ties
                ' in time broken by insertion order; v_Taller, v_lstOrdenLineaEnvios and v_Estado
                ' rely on this order, and a list given through the setter skips the query.
                If _lst_OrdenLinea Is Nothing Then _lst_OrdenLinea = Consultar(Of orden_linea)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM orden_linea WHERE orden_id = @p0 ORDER BY fechahora, id", id)
                Return _lst_OrdenLinea
            End Get
            Set(value As List(Of orden_linea))
                _lst_OrdenLinea = value
            End Set
        End Property

        Private _lst_OrdenProducto_stk As List(Of orden_producto_stk)
        Public Property lst_OrdenProducto_stk As List(Of orden_producto_stk)
            Get
                Return Hijos(_lst_OrdenProducto_stk, "orden_producto_stk", "orden_id", id)
            End Get
            Set(value As List(Of orden_producto_stk))
                _lst_OrdenProducto_stk = value
            End Set
        End Property

        Private _lst_OrdenTrabajo As List(Of orden_trabajo)
        Public Property lst_OrdenTrabajo As List(Of orden_trabajo)
            Get
                Return Hijos(_lst_OrdenTrabajo, "orden_trabajo", "orden_id", id)
            End Get
            Set(value As List(Of orden_trabajo))
                _lst_OrdenTrabajo = value
            End Set
        End Property

        Private _lst_OrdenMaterial As List(Of orden_material)
        Public Property lst_OrdenMaterial As List(Of orden_material)
            Get
                Return Hijos(_lst_OrdenMaterial, "orden_material", "orden_id", id)
            End Get
            Set(value As List(Of orden_material))
                _lst_OrdenMaterial = value
            End Set
        End Property

        Private _lst_OrdenFornitura As List(Of orden_fornitura)
        Public Property lst_OrdenFornitura As List(Of orden_fornitura)
            Get
                Return Hijos(_lst_OrdenFornitura, "orden_fornitura", "orden_id", id)
            End Get
            Set(value As List(Of orden_fornitura))
                _lst_OrdenFornitura = value
            End Set
        End Property

        Private _v_Taller As proveedor
        ''' <summary>The workshop the order was last sent to; an empty supplier when it stayed in the house.</summary>
        Public Property v_Taller As proveedor
            Get
                ' Cached after the first read, so later changes to the lines do not change the
                ' workshop unless the setter is used.
                If _v_Taller Is Nothing Then
                    ' The latest send wins: with sends to suppliers 5 and then 8, the workshop is
                    ' supplier 8.
                    Dim Envio = v_lstOrdenLineaEnvios.LastOrDefault()
                    _v_Taller = If(Envio Is Nothing, New proveedor, Envio.Proveedor)
                End If
                Return _v_Taller
            End Get
            Set(value As proveedor)
                _v_Taller = value
            End Set
        End Property

        ''' <summary>The lines that sent the order to a workshop.</summary>
        Public ReadOnly Property v_lstOrdenLineaEnvios As List(Of orden_linea)
            Get
                ' FindAll keeps the time order; the state match is case-sensitive, and ENVIADA
                ' lines with no supplier are left out.
                Return lst_OrdenLinea.FindAll(Function(l) l.estado = "ENVIADA" AndAlso l.proveedor_id > 0)
            End Get
        End Property

        ''' <summary>The state of the latest line, else the order's own.</summary>
        Public ReadOnly Property v_Estado As String
            Get
                ' Not cached, but it reads the cached line list, so it costs no query after the
                ' first load.
                Dim Ultima = lst_OrdenLinea.LastOrDefault()
                Return If(Ultima Is Nothing, estado, Ultima.estado)
            End Get
        End Property

        Public ReadOnly Property vAnuladaSuspendida As Boolean
            Get
                ' Both comparisons are case-sensitive, so only these exact spellings count.
                Return v_Estado = "ANULADA" OrElse v_Estado = "SUSPENDIDA"
            End Get
        End Property

        Public ReadOnly Property vGarantiaCliente As Boolean
            Get
                Return garantia
            End Get
        End Property

        Public ReadOnly Property vAnticipo As Decimal
            Get
                Return anticipo
            End Get
        End Property

        ''' <summary>What the client pays: the order's fornituras (its FORNITURA units and loose ones), materials and jobs.</summary>
        Public ReadOnly Property v_precioTotal As Decimal
            Get
                ' Only order units whose tipo is FORNITURA, in any case, are priced; the client's
                ' own product and loan units add nothing. Example: one fornitura unit at 100,
                ' loose parts 2 × 50, a material at 30 and a job at 200 give 430.
                Return lst_OrdenProducto_stk.Where(Function(x) x.tipo.ToUpper = "FORNITURA").Sum(Function(x) x.vSubTotal) + lst_OrdenFornitura.Sum(Function(x) x.vSubTotal) +
                    lst_OrdenMaterial.Sum(Function(x) x.vSubTotal) + lst_OrdenTrabajo.Sum(Function(x) x.vSubTotal)
            End Get
        End Property

        ''' <summary>The total less the advance.</summary>
        Public ReadOnly Property vSaldo As Decimal
            Get
                ' Continuing the example, an advance of 100 leaves 330; an advance above the total
                ' gives a negative balance.
                Return v_precioTotal - vAnticipo
            End Get
        End Property

        Public ReadOnly Property v_ClienteDNI As String
            Get
                ' A document number of 0 or less shows as an empty string.
                Return If(Cliente.nro_documento > 0, Cliente.nro_documento.ToString, "")
            End Get
        End Property

        ''' <summary>The name of the user who registered the order.</summary>
        Public ReadOnly Property v_UsuarioRegistro As String
            Get
                Return Usuario.ApeyNom
            End Get
        End Property

        Public ReadOnly Property v_ClienteAyN As String
            Get
                Return Cliente.ApeyNom
            End Get
        End Property

        Public ReadOnly Property vClienteSucursal As String
            Get
                Return ClienteSucursal.direccion
            End Get
        End Property

        ''' <summary>The client's product that came in (the first PRODUCTO_STK line); an empty line when none.</summary>
        Public ReadOnly Property vProductoCliente As orden_producto_stk
            Get
                ' Takes the first PRODUCTO_STK unit in any case; the blank fallback spares callers
                ' a Nothing check.
                Return If(lst_OrdenProducto_stk.Find(Function(x) x.tipo.ToUpper = "PRODUCTO_STK"), New orden_producto_stk)
            End Get
        End Property

        Public ReadOnly Property vPropiedadesProductoStkCliente As List(Of propiedad_producto_stk)
            Get
                Dim Producto = vProductoCliente
                ' Properties are loaded only when the unit points at a stock item; otherwise,
                ' blank fallback included, an empty list is returned.
                Return If(Producto.producto_stk_id > 0, Producto.Producto_stk.lst_PropiedadProducto_stk, New List(Of propiedad_producto_stk))
            End Get
        End Property

        ''' <summary>The descriptions of the order's units of the type (PRODUCTO_STK, PRODUCTO_PRESTAMO, FORNITURA), joined by ", ".</summary>
        Public Function v_Productos(Optional ByVal tipo As String = "PRODUCTO_STK", Optional ByVal conCodigo As Boolean = False, Optional ByVal conMarca As Boolean = False) As String
            ' Only fills in the defaults; get_v_Productos does the work.
            Return get_v_Productos(tipo, conCodigo, conMarca)
        End Function

        Public Function get_v_Productos(ByVal tipo As String, ByVal conCodigo As Boolean, ByVal conMarca As Boolean) As String
            ' Types match case-insensitively; each unit yields an optional barcode and space, its
            ' description, then a space and brand only when asked for and non-empty. With
            ' conCodigo and conMarca, barcode 123, description Watch and brand Acme give "123
            ' Watch Acme"; no matching unit gives an empty string.
            Return String.Join(", ", lst_OrdenProducto_stk.FindAll(Function(x) String.Equals(x.tipo, tipo, StringComparison.OrdinalIgnoreCase)).Select(
                Function(x) If(conCodigo, x.Producto_stk.cod_bar & " ", "") & x.vProductoDescripcion & If(conMarca AndAlso x.vProductoMarca <> "", " " & x.vProductoMarca, "")))
        End Function

        Public ReadOnly Property v_costoTrabajos As Decimal
            Get
                ' Each job counts its cost once, while each material's cost is multiplied by its
                ' quantity; spare parts carry no cost here.
                Return lst_OrdenTrabajo.Sum(Function(t) t.v_costo) + lst_OrdenMaterial.Sum(Function(m) m.v_costo * m.cantidad)
            End Get
        End Property

        ''' <summary>The cost of the jobs and materials, those of the workshops' extraordinary lines included.</summary>
        Public ReadOnly Property v_costoTrabajosConTaller As Decimal
            Get
                ' Flattens the extraordinary rows of every step of the order into one sequence.
                Dim Extra = lst_OrdenLinea.SelectMany(Function(l) l.lst_orden_extraordinaria)
                ' A row with orden_trabajo_id set adds that job's cost, and one with
                ' orden_material_id set adds the material's cost times its quantity; a row with
                ' both adds both.
                Return v_costoTrabajos + Extra.Where(Function(x) x.orden_trabajo_id > 0).Sum(Function(x) x.Orden_trabajo.v_costo) +
                    Extra.Where(Function(x) x.orden_material_id > 0).Sum(Function(x) x.Orden_material.v_costo * x.Orden_material.cantidad)
            End Get
        End Property

        Private _v_Comunicacion As comunicacion
        Public ReadOnly Property v_Comunicacion As comunicacion
            Get
                ' Keeps the earliest communication by id, cached; a blank one when the order has
                ' none.
                If _v_Comunicacion Is Nothing Then _v_Comunicacion = If(ConsultarUno(Of comunicacion)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM comunicacion WHERE orden_id = @p0 ORDER BY id LIMIT 1", id), New comunicacion)
                Return _v_Comunicacion
            End Get
        End Property

        ''' <summary>The equipment's state recorded with this order, Nothing when none.</summary>
        Public ReadOnly Property vEquipoEstadoOrden As equipo_estado
            Get
                ' Not cached: every read queries for the latest state by fechahora, then id.
                Return ConsultarUno(Of equipo_estado)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM equipo_estado WHERE orden_id = @p0 ORDER BY fechahora DESC, id DESC LIMIT 1", id)
            End Get
        End Property

        ''' <summary>The state recorded with this order, else the equipment's latest; Nothing when none.</summary>
        Public ReadOnly Property vEquipoEstado As equipo_estado
            Get
                ' Falls back to the equipment's latest state from any order only when this order
                ' recorded none and equipo_id is positive; otherwise Nothing.
                Return If(vEquipoEstadoOrden, If(equipo_id > 0, ConsultarUno(Of equipo_estado)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM equipo_estado WHERE equipo_id = @p0 ORDER BY fechahora DESC, id DESC LIMIT 1", equipo_id), Nothing))
            End Get
        End Property

        ''' <summary>The vehicle's check recorded with this order; an empty one when none.</summary>
        Public ReadOnly Property vVehiculoEstado As vehiculo_estado
            Get
                ' Queried on every read; a blank check when the order recorded none.
                Return If(ConsultarUno(Of vehiculo_estado)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM vehiculo_estado WHERE orden_id = @p0 ORDER BY fechahora DESC, id DESC LIMIT 1", id), New vehiculo_estado)
            End Get
        End Property

        ''' <summary>One line of an order's printout.</summary>
        Public Class LineaOrden
            Public Property cantidad As Decimal
            Public Property descripcion As String = ""
            ''' <summary>
            ''' The 1-based position of the line in the printout, set by getSourceLineasOrden.
            ''' </summary>
            Public Property vOrdenAdic As Integer
        End Class

        ''' <summary>The lines an order prints: its units, then its jobs and its materials when asked, numbered in that order.</summary>
        Public Function getSourceLineasOrden(ByVal conTrabajos As Boolean, ByVal conMateriales As Boolean) As List(Of LineaOrden)
            ' Units of every type come first with quantity 1, then jobs with quantity 1, then
            ' materials with their own quantity.
            Dim Lineas As New List(Of LineaOrden)
            For Each p In lst_OrdenProducto_stk
                Lineas.Add(New LineaOrden With {.cantidad = 1, .descripcion = p.vProductoDescripcion})
            Next
            If conTrabajos Then
                For Each t In lst_OrdenTrabajo
                    Lineas.Add(New LineaOrden With {.cantidad = 1, .descripcion = t.trabajo})
                Next
            End If
            If conMateriales Then
                For Each m In lst_OrdenMaterial
                    Lineas.Add(New LineaOrden With {.cantidad = m.cantidad, .descripcion = m.v_material})
                Next
            End If
            ' Numbering runs after all lines are added, so numbers follow the final order: two
            ' units and one job without materials are numbered 1, 2, 3.
            For i = 0 To Lineas.Count - 1
                Lineas(i).vOrdenAdic = i + 1
            Next
            Return Lineas
        End Function

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of orden)
            ' The connection is taken ByRef but this method does not reassign it.
            Return Consultar(Of orden)(_Conexion, "SELECT * FROM orden WHERE id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
