Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A payment order (nro_orden) to a supplier's entity for total_orden, paid by its pago_prov rows
    ''' and withholdings; annulled (anulado, proceso_anula_id) or in an estado (RECHAZADO, ...).
    ''' cbte_prov is the supplier's voucher it pays.
    ''' </summary>
    Public Class orden_pago
        Inherits EntidadBase

        ''' <summary>
        ''' Value of estado that marks a rejected order.
        ''' </summary>
        Public Const ESTADO_RECHAZADO As String = "RECHAZADO"

        Public Property id As Integer
        Public Property nro_orden As Integer
        Public Property proceso_id As Integer
        Public Property proceso_anula_id As Integer
        ''' <summary>
        ''' Nonzero when the order is annulled. FillListByEntidadIds counts an order as not annulled
        ''' only when both anulado = 0 and proceso_anula_id = 0.
        ''' </summary>
        Public Property anulado As Integer
        Public Property entidad_id As Integer
        Public Property sucursal_id As Integer
        Public Property fechahora As Date
        Public Property total_orden As Decimal
        Public Property estado As String = ""
        Public Property pago_prov_saldo_id As Integer
        Public Property cbte_prov As String = ""
        Public Property observaciones As String = ""

        Private Shared ReadOnly Property Conn As MySqlConnection
            Get
                ' The connection is read from the session on every access, so Proveedor queries on
                ' whatever connection the session holds at that moment rather than on one passed
                ' in.
                Return ClsVariablesSesion.Instancia.getConn
            End Get
        End Property

        Private _Proveedor As proveedor
        ''' <summary>The supplier of the order's entity.</summary>
        Public ReadOnly Property Proveedor As proveedor
            Get
                ' The supplier is looked up by the order's entidad_id, not by a supplier id. When
                ' no row matches, an empty proveedor is cached instead, so the property never
                ' returns Nothing and does not query again for this object.
                If _Proveedor Is Nothing Then _Proveedor = If(ConsultarUno(Of proveedor)(Conn, "SELECT * FROM proveedor WHERE entidad_id=@p0", entidad_id), New proveedor)
                Return _Proveedor
            End Get
        End Property

        ''' <summary>
        ''' The operation that booked the order; v_lst_Billete reads its banknote movements.
        ''' </summary>
        Private _Proceso As proceso
        Public ReadOnly Property Proceso As proceso
            Get
                Return Referencia(_Proceso, "proceso", proceso_id)
            End Get
        End Property

        Private _lst_PagoProv As List(Of pago_prov)
        Public ReadOnly Property lst_PagoProv As List(Of pago_prov)
            Get
                Return Hijos(_lst_PagoProv, "pago_prov", "orden_pago_id", id)
            End Get
        End Property

        Private _lst_OrdenPagoLinea As List(Of orden_pago_linea)
        Public ReadOnly Property lst_OrdenPagoLinea As List(Of orden_pago_linea)
            Get
                Return Hijos(_lst_OrdenPagoLinea, "orden_pago_linea", "orden_pago_id", id)
            End Get
        End Property

        Private _lst_OrdenPagoRetencion As List(Of orden_pago_retencion)
        Public ReadOnly Property lst_OrdenPagoRetencion As List(Of orden_pago_retencion)
            Get
                Return Hijos(_lst_OrdenPagoRetencion, "orden_pago_retencion", "orden_pago_id", id)
            End Get
        End Property

        ''' <summary>The payments and withholdings of the order.</summary>
        Public ReadOnly Property v_totalPagado As Decimal
            Get
                ' Payments and withholdings both count as paid. Payments of 1000 and 500 with a
                ' withholding of 30 give 1530. Each read goes through both child lists.
                Return lst_PagoProv.Sum(Function(x) x.importe) + lst_OrdenPagoRetencion.Sum(Function(x) x.importe_retenido)
            End Get
        End Property

        ''' <summary>The banknotes given out by the order's operation.</summary>
        Public ReadOnly Property v_lst_Billete As List(Of billete)
            Get
                ' Gives one banknote per movement of the operation, in the order of the movements.
                Return Proceso.lstBilleteMovimiento.Select(Function(x) x.Billete).ToList
            End Get
        End Property

        ''' <summary>One row (v_Detalle_Minimo, importe) per payment and per withholding.</summary>
        Public Function getPagosRetenciones() As List(Of Object)
            ' Each row is an anonymous object with the same two members, v_Detalle_Minimo and
            ' importe, so the rows can be bound by name. Payments come first, then withholdings.
            Dim Filas As New List(Of Object)
            ' A payment's detail is the name of its payment method.
            Filas.AddRange(lst_PagoProv.Select(Function(x) New With {.v_Detalle_Minimo = x.Forma_pago.nombre, x.importe}))
            ' A withholding's detail is "RETENCION", the withholding's name and its certificate
            ' number, joined by spaces; its amount is importe_retenido.
            Filas.AddRange(lst_OrdenPagoRetencion.Select(Function(x) New With {.v_Detalle_Minimo = "RETENCION " & x.Retencion.nombre & " " & x.nro_retencion, .importe = x.importe_retenido}))
            Return Filas
        End Function

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of orden_pago)
            Return Consultar(Of orden_pago)(Conn, "SELECT * FROM orden_pago WHERE id IN (@p0) ORDER BY id", Ids)
        End Function

        Public Shared Function FillListByProcesoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of orden_pago)
            Return Consultar(Of orden_pago)(Conn, "SELECT * FROM orden_pago WHERE proceso_id IN (@p0) ORDER BY id", Ids)
        End Function

        Public Shared Function FillListByProcesoAnulaIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of orden_pago)
            ' Returns the orders whose annulment was booked by the given operations.
            Return Consultar(Of orden_pago)(Conn, "SELECT * FROM orden_pago WHERE proceso_anula_id IN (@p0) ORDER BY id", Ids)
        End Function

        ''' <summary>The orders of the given entities; sinAnuladas leaves the annulled ones out.</summary>
        Public Shared Function FillListByEntidadIds(ByVal Conn As MySqlConnection, ByVal Ids As List(Of Integer), Optional ByVal sinAnuladas As Boolean = False) As List(Of orden_pago)
            ' With sinAnuladas, both flags must be clear. An order marked only by anulado, or only
            ' by proceso_anula_id, is still left out.
            Return Consultar(Of orden_pago)(Conn, "SELECT * FROM orden_pago WHERE entidad_id IN (@p0)" & If(sinAnuladas, " AND anulado=0 AND proceso_anula_id=0", "") & " ORDER BY id", Ids)
        End Function

    End Class

End Namespace
