Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A business operation (an invoice, a receipt, an expense, a manual entry, ...): the header that
    ''' the journal entries (libro_diario) and the documents of the operation point to.
    ''' proceso_id is the operation this one adjusts or depends on.
    ''' </summary>
    Public Class proceso
        Inherits EntidadBase

        Public Property id As Integer
        ''' <summary>
        ''' 0 means none; FillListByProcesosAjustadosIds searches this column to find the operations
        ''' that point to a given one.
        ''' </summary>
        Public Property proceso_id As Integer
        Public Property proceso_cat_id As Integer
        Public Property sucursal_id As Integer
        Public Property usuario_id As Integer
        Public Property caja_operacion_id As Integer
        Public Property fechahora As Date
        Public Property fecha_operacion As Date
        Public Property comprobante As String = ""
        Public Property observacion As String = ""

        ''' <summary>
        ''' Reads the session connection on every use; the lazy queries below that take a connection
        ''' use it rather than one passed in by the caller.
        ''' </summary>
        Private Shared ReadOnly Property Conn As MySqlConnection
            Get
                Return ClsVariablesSesion.Instancia.getConn
            End Get
        End Property

        Private _Proceso As proceso
        ''' <summary>The operation this one depends on (empty when proceso_id is 0).</summary>
        Public Property Proceso As proceso
            Get
                ' With proceso_id 0 no query runs. Id 0 and a missing row both yield a new empty
                ' proceso, which is cached, so later reads do not query again.
                If _Proceso Is Nothing Then _Proceso = If(If(proceso_id > 0, PorId(Of proceso)(Conn, "proceso", proceso_id), Nothing), New proceso)
                Return _Proceso
            End Get
            Set(value As proceso)
                _Proceso = value
            End Set
        End Property

        Private _Proceso_cat As proceso_cat
        Public Property Proceso_cat As proceso_cat
            Get
                ' Queried even when proceso_cat_id is 0. A missing category becomes an empty
                ' proceso_cat, so v_CategoriaNombre can read its description without a null check.
                If _Proceso_cat Is Nothing Then _Proceso_cat = If(PorId(Of proceso_cat)(Conn, "proceso_cat", proceso_cat_id), New proceso_cat)
                Return _Proceso_cat
            End Get
            Set(value As proceso_cat)
                _Proceso_cat = value
            End Set
        End Property

        ''' <summary>The operation's voucher, else its invoice's.</summary>
        Public ReadOnly Property vComprobante As String
            Get
                ' A blank or whitespace comprobante falls back to the first invoice's
                ' v_PrefijoTipoNro, trimmed; reading it may load lstFactura and Factura.
                Return If(String.IsNullOrWhiteSpace(comprobante), Factura.v_PrefijoTipoNro.Trim, comprobante)
            End Get
        End Property

        Public ReadOnly Property v_CategoriaNombre As String
            Get
                Return Proceso_cat.descripcion
            End Get
        End Property

        Private _Recibo As recibo
        ''' <summary>The receipt of this operation (empty when there is none).</summary>
        Public ReadOnly Property Recibo As recibo
            Get
                ' Searched by this operation's id. An empty recibo stands in for a missing row and
                ' is cached, so the query runs at most once per object.
                If _Recibo Is Nothing Then _Recibo = If(ConsultarUno(Of recibo)(Conn, "SELECT * FROM recibo WHERE proceso_id=@p0", id), New recibo)
                Return _Recibo
            End Get
        End Property

        Private _lstFactura As List(Of factura)
        Public ReadOnly Property lstFactura As List(Of factura)
            Get
                ' Invoices of the operation in id order; Factura takes the first of them.
                If _lstFactura Is Nothing Then _lstFactura = Consultar(Of factura)(Conn, "SELECT * FROM factura WHERE proceso_id=@p0 ORDER BY id", id)
                Return _lstFactura
            End Get
        End Property

        Private _lstGasto As List(Of gasto)
        Public ReadOnly Property lstGasto As List(Of gasto)
            Get
                If _lstGasto Is Nothing Then _lstGasto = Consultar(Of gasto)(Conn, "SELECT * FROM gasto WHERE proceso_id=@p0 ORDER BY id", id)
                Return _lstGasto
            End Get
        End Property

        Private _lstTransferenciaCaja As List(Of transferencia)
        ''' <summary>The cash transfers sent by this operation.</summary>
        Public ReadOnly Property lstTransferenciaCaja As List(Of transferencia)
            Get
                ' Transfers whose proceso_id is this operation; lstTransferenciaCajaRecibido below
                ' matches proceso_recibido_id instead.
                If _lstTransferenciaCaja Is Nothing Then _lstTransferenciaCaja = Consultar(Of transferencia)(Conn, "SELECT * FROM transferencia WHERE proceso_id=@p0 ORDER BY id", id)
                Return _lstTransferenciaCaja
            End Get
        End Property

        Private _lstTransferenciaCajaRecibido As List(Of transferencia)
        ''' <summary>The cash transfers received by this operation.</summary>
        Public ReadOnly Property lstTransferenciaCajaRecibido As List(Of transferencia)
            Get
                If _lstTransferenciaCajaRecibido Is Nothing Then _lstTransferenciaCajaRecibido = Consultar(Of transferencia)(Conn, "SELECT * FROM transferencia WHERE proceso_recibido_id=@p0 ORDER BY id", id)
                Return _lstTransferenciaCajaRecibido
            End Get
        End Property

        Private _Factura As factura
        ''' <summary>The first invoice of this operation (empty when there is none).</summary>
        Public Property Factura As factura
            Get
                ' The first invoice by id, or a new empty factura when the operation has none; the
                ' setter can replace it without touching lstFactura.
                If _Factura Is Nothing Then _Factura = If(lstFactura.FirstOrDefault, New factura)
                Return _Factura
            End Get
            Set(value As factura)
                _Factura = value
            End Set
        End Property

        Private _OrdenPago As orden_pago
        ''' <summary>The payment order of this operation (empty when there is none).</summary>
        Public ReadOnly Property OrdenPago As orden_pago
            Get
                ' Same pattern as Recibo: at most one query, and an empty orden_pago when there is
                ' no row.
                If _OrdenPago Is Nothing Then _OrdenPago = If(ConsultarUno(Of orden_pago)(Conn, "SELECT * FROM orden_pago WHERE proceso_id=@p0", id), New orden_pago)
                Return _OrdenPago
            End Get
        End Property

        Private _BancoOperacion As banco_operacion
        ''' <summary>The bank operation of this operation (empty when there is none).</summary>
        Public ReadOnly Property BancoOperacion As banco_operacion
            Get
                ' Same pattern again for the bank operation, cached after the first read.
                If _BancoOperacion Is Nothing Then _BancoOperacion = If(ConsultarUno(Of banco_operacion)(Conn, "SELECT * FROM banco_operacion WHERE proceso_id=@p0", id), New banco_operacion)
                Return _BancoOperacion
            End Get
        End Property

        Private _OperacionMoneda As operacion_moneda
        ''' <summary>The currency exchange of this operation (empty when there is none).</summary>
        Public ReadOnly Property OperacionMoneda As operacion_moneda
            Get
                If _OperacionMoneda Is Nothing Then _OperacionMoneda = If(ConsultarUno(Of operacion_moneda)(Conn, "SELECT * FROM operacion_moneda WHERE proceso_id=@p0", id), New operacion_moneda)
                Return _OperacionMoneda
            End Get
        End Property

        Private _lstBilleteMovimiento As List(Of billete_movimiento)
        Public ReadOnly Property lstBilleteMovimiento As List(Of billete_movimiento)
            Get
                ' Movements loaded through Hijos with the child table and the proceso_id column.
                Return Hijos(_lstBilleteMovimiento, "billete_movimiento", "proceso_id", id)
            End Get
        End Property

        Private _Usuario As usuario
        Public ReadOnly Property Usuario As usuario
            Get
                Return Referencia(_Usuario, "usuario", usuario_id)
            End Get
        End Property

        Public ReadOnly Property v_usuarioAyN As String
            Get
                ' Reads ApeyNom through Usuario, which resolves usuario_id on first use.
                Return Usuario.ApeyNom
            End Get
        End Property

        Private _lst_libro_diario As List(Of libro_diario)
        Public Property lst_libro_diario As List(Of libro_diario)
            Get
                ' Journal entries of this operation, loaded via libro_diario.FillListByProcesoIds
                ' with a one-element list; the setter can preload them.
                If _lst_libro_diario Is Nothing Then _lst_libro_diario = libro_diario.FillListByProcesoIds(New List(Of Integer) From {id}, Conn)
                Return _lst_libro_diario
            End Get
            Set(value As List(Of libro_diario))
                _lst_libro_diario = value
            End Set
        End Property

        Public Shared Function FillListByProcesoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of proceso)
            ' No ORDER BY here, so the rows come in whatever order the server returns.
            Return Consultar(Of proceso)(Conn, "SELECT * FROM proceso WHERE id IN (@p0)", Ids)
        End Function

        ''' <summary>The operations that adjust any of the given ones.</summary>
        Public Shared Function FillListByProcesosAjustadosIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of proceso)
            ' Returns the operations whose proceso_id is any of the given ids, that is, the ones
            ' pointing to them.
            Return Consultar(Of proceso)(Conn, "SELECT * FROM proceso WHERE proceso_id IN (@p0)", Ids)
        End Function

        ''' <summary>Loads the row with the given id into this object.</summary>
        Public Sub FillByproceso(ByVal IdProceso As Integer, ByVal Conn As MySqlConnection)
            ' Reads the matching row into a table; when no row matches, this object is left as it
            ' was.
            Dim Dt = Tabla(Conn, "SELECT * FROM proceso WHERE id=@p0", IdProceso)
            If Dt.Rows.Count > 0 Then Cargar(Dt.Rows(0), Me)
        End Sub

        Public Function Insert(ByVal Conn As MySqlConnection, Optional ByVal Trn As MySqlTransaction = Nothing) As Integer
            ' An unset Date equals Date.MinValue, so an operation created without a time gets the
            ' current local time.
            If fechahora = Date.MinValue Then fechahora = Now
            ' Must run after the line above: an unset operation date copies fechahora, which is
            ' already defaulted by then.
            If fecha_operacion = Date.MinValue Then fecha_operacion = fechahora
            ' The nine columns go as parameters @p0 to @p8, in the order listed. The value
            ' Ejecutar returns is converted with CInt and stored as this object's id.
            id = CInt(Ejecutar(Conn, "INSERT INTO proceso (proceso_id, proceso_cat_id, sucursal_id, usuario_id, caja_operacion_id, fechahora, fecha_operacion, comprobante, observacion) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)",
                               proceso_id, proceso_cat_id, sucursal_id, usuario_id, caja_operacion_id, fechahora, fecha_operacion, comprobante, observacion))
            ' Returns the id just stored, so the caller and the object hold the same value.
            Return id
        End Function

    End Class

End Namespace
