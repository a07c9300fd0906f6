Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A quote to a client (table presupuesto), with its lines; totals include IVA unless named Neto.</summary>
    Public Class presupuesto
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nro_presupuesto As String = ""
        Public Property entidad_id As Integer
        Public Property cliente_sucursal_id As Integer
        Public Property usuario_id As Integer
        Public Property sucursal_id As Integer
        Public Property forma_pago_id As Integer
        Public Property lista_precio_id As Integer
        Public Property vehiculo_id As Integer
        Public Property equipo_id As Integer
        Public Property fechahora As Date
        Public Property vencimiento As String = ""
        Public Property observaciones As String = ""

        Private _lst As List(Of presupuesto_linea)
        Public Property lstPresupuestoLinea As List(Of presupuesto_linea)
            Get
                ' The first read loads this quote's lines in id order through the session
                ' connection; the setter lets a caller supply them.
                If _lst Is Nothing Then _lst = presupuesto_linea.FillListByPresupuestoIds(New List(Of Integer) From {id}, ClsVariablesSesion.Instancia.getConn)
                Return _lst
            End Get
            Set(value As List(Of presupuesto_linea))
                _lst = value
            End Set
        End Property

        Private _Cliente As cliente
        Public Property Cliente As cliente
            Get
                ' Skipped when entidad_id is 0. Otherwise the client found by
                ' cliente.GetByEntidadId is kept, and the setter lets a caller attach a client
                ' already loaded.
                If _Cliente Is Nothing AndAlso entidad_id > 0 Then _Cliente = cliente.GetByEntidadId(entidad_id)
                Return _Cliente
            End Get
            Set(value As cliente)
                _Cliente = value
            End Set
        End Property

        Private _ClienteSucursal As cliente_sucursal
        Public ReadOnly Property ClienteSucursal As cliente_sucursal
            Get
                Return Referencia(_ClienteSucursal, "cliente_sucursal", cliente_sucursal_id)
            End Get
        End Property

        Private _Sucursal As sucursal
        Public ReadOnly Property Sucursal As sucursal
            Get
                Return Referencia(_Sucursal, "sucursal", sucursal_id)
            End Get
        End Property

        Private _Usuario As usuario
        Public ReadOnly Property Usuario As usuario
            Get
                ' Looked up with usuario.GetById, and only for a positive usuario_id, while the
                ' other references here go through Referencia.
                If _Usuario Is Nothing AndAlso usuario_id > 0 Then _Usuario = usuario.GetById(usuario_id)
                Return _Usuario
            End Get
        End Property

        Private _Forma_pago As forma_pago
        Public ReadOnly Property Forma_pago As forma_pago
            Get
                Return Referencia(_Forma_pago, "forma_pago", forma_pago_id)
            End Get
        End Property

        Private _Vehiculo As vehiculo
        Public ReadOnly Property Vehiculo As vehiculo
            Get
                Return Referencia(_Vehiculo, "vehiculo", vehiculo_id)
            End Get
        End Property

        Private _Equipo As equipo
        Public ReadOnly Property Equipo As equipo
            Get
                Return Referencia(_Equipo, "equipo", equipo_id)
            End Get
        End Property

        ''' <summary>The equipment's state recorded with this quote; an empty one (presupuesto_id 0) when none.</summary>
        Public ReadOnly Property EquipoEstadoPresupuesto As equipo_estado_presupuesto
            Get
                ' Not cached: each read runs the query, and the row with the highest id for this
                ' quote wins.
                Return If(ConsultarUno(Of equipo_estado_presupuesto)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM equipo_estado_presupuesto WHERE presupuesto_id = @p0 ORDER BY id DESC LIMIT 1", id), New equipo_estado_presupuesto)
            End Get
        End Property

        ''' <summary>The vehicle's check recorded with this quote; an empty one (presupuesto_id 0) when none.</summary>
        Public ReadOnly Property VehiculoEstadoPresupuesto As vehiculo_estado_presupuesto
            Get
                Return If(ConsultarUno(Of vehiculo_estado_presupuesto)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM vehiculo_estado_presupuesto WHERE presupuesto_id = @p0 ORDER BY id DESC LIMIT 1", id), New vehiculo_estado_presupuesto)
            End Get
        End Property

        Private _ListaPrecio As lista_precio
        Public ReadOnly Property vListaPrecio As lista_precio
            Get
                Return Referencia(_ListaPrecio, "lista_precio", lista_precio_id)
            End Get
        End Property

        Public ReadOnly Property vFormaPago As String
            Get
                ' Name of the payment method, queried on every read; a missing row gives "".
                Return CStr(If(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT nombre FROM forma_pago WHERE id = @p0", forma_pago_id), ""))
            End Get
        End Property

        Public ReadOnly Property vClienteSucursal As String
            Get
                ' The same uncached lookup for the client branch's name.
                Return CStr(If(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT nombre FROM cliente_sucursal WHERE id = @p0", cliente_sucursal_id), ""))
            End Get
        End Property

        Public ReadOnly Property vVencimientoAdic As String
            Get
                ' Returns vencimiento, or "" when it is Nothing.
                Return If(vencimiento, "")
            End Get
        End Property

        Public ReadOnly Property vPrecioTotal As Decimal
            Get
                ' Adds up the lines' rounded totals with IVA. Lines of quantity 0 are included but
                ' add 0.
                Return lstPresupuestoLinea.Sum(Function(x) x.vTotalLinea)
            End Get
        End Property

        Public ReadOnly Property vTotalNeto As Decimal
            Get
                ' Adds up the lines' rounded totals without IVA.
                Return lstPresupuestoLinea.Sum(Function(x) x.vTotalLineaSinIva)
            End Get
        End Property

        Public ReadOnly Property vTotalIva As Decimal
            Get
                ' IVA is the difference of the two rounded sums. For example, one line of 326.70
                ' with 270.00 net gives 56.70.
                Return vPrecioTotal - vTotalNeto
            End Get
        End Property

        Public ReadOnly Property vPrecioTotalCotizado(ByVal Moneda As moneda) As Decimal
            Get
                ' Same as vPrecioTotal, but over lines converted to the currency, so each line is
                ' priced and rounded after conversion.
                Return GetSourceLineas(Moneda).Sum(Function(x) x.vTotalLinea)
            End Get
        End Property

        Public ReadOnly Property vTotalNetoCotizado(ByVal Moneda As moneda) As Decimal
            Get
                Return GetSourceLineas(Moneda).Sum(Function(x) x.vTotalLineaSinIva)
            End Get
        End Property

        Public ReadOnly Property vTotalIvaCotizado(ByVal Moneda As moneda) As Decimal
            Get
                ' Each of the two totals calls GetSourceLineas, so the lines are filtered and
                ' converted twice on every read.
                Return vPrecioTotalCotizado(Moneda) - vTotalNetoCotizado(Moneda)
            End Get
        End Property

        ''' <summary>The lines with a quantity, in their order; priced in the currency when one is given.</summary>
        Public Function GetSourceLineas(Optional ByVal Moneda As moneda = Nothing) As List(Of presupuesto_linea)
            ' Drops lines of quantity 0; the kept lines are still the same objects as in
            ' lstPresupuestoLinea.
            Dim Lineas = lstPresupuestoLinea.FindAll(Function(x) x.cantidad <> 0)
            ' Without a currency the same line objects come back. With one, each line becomes a
            ' copy made by Cotizada, so the quote's own lines keep their prices.
            Return If(Moneda Is Nothing, Lineas, Lineas.ConvertAll(Function(x) x.Cotizada(Moneda)))
        End Function

        ''' <summary>The footer legend of the quotes printed by the named report: the parameter LEYENDA_PIE_PRESUPUESTO_{report}.</summary>
        Public Shared Function vLeyendaPiePresupuestos(ByVal NombreReporte As String) As String
            ' The report name is appended to the parameter name: "A4" looks up
            ' LEYENDA_PIE_PRESUPUESTO_A4. A missing parameter gives "".
            Return CStr(If(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT valor FROM parametro WHERE nombre = @p0", "LEYENDA_PIE_PRESUPUESTO_" & NombreReporte), ""))
        End Function

    End Class

End Namespace
