Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A receipt (tipo, nro_recibo) of a client's payment, booked under proceso_id; anulado is the
    ''' operation that annulled it (0 when it stands). Its lines apply the amount to invoices, its
    ''' payments (pago) say how it was paid. adicional holds extra values as a JSON object.
    ''' </summary>
    Public Class recibo
        Inherits EntidadBase

        ''' <summary>The key of the client's current-account balance after the receipt, in the adicional values.</summary>
        Public Const vNombreAdicSaldoCC As String = "saldo_cc"

        Public Property id As Integer
        Public Property nro_recibo As Integer
        Public Property tipo As String = ""
        Public Property proceso_id As Integer
        Public Property anulado As Integer
        Public Property cliente_id As Integer
        Public Property sucursal_id As Integer
        Public Property pto_vta_id As Integer
        Public Property usuario_id As Integer
        Public Property fechahora As Date
        Public Property observaciones As String = ""
        Public Property conciliado As Boolean = True
        Public Property entregado As Boolean

        Private Shared ReadOnly Property Conn As MySqlConnection
            Get
                Return ClsVariablesSesion.Instancia.getConn
            End Get
        End Property

        Private _Cliente As cliente
        ''' <summary>The client (cliente_id is the client's entity id).</summary>
        Public ReadOnly Property Cliente As cliente
            Get
                If _Cliente Is Nothing Then _Cliente = If(cliente.FillListByClienteIds(New List(Of Integer) From {cliente_id}, Conn).FirstOrDefault, New cliente)
                Return _Cliente
            End Get
        End Property

        Private _Proceso As proceso
        Public ReadOnly Property Proceso As proceso
            Get
                Return Referencia(_Proceso, "proceso", proceso_id)
            End Get
        End Property

        Private _PtoVta As pto_vta
        Public ReadOnly Property PtoVta As pto_vta
            Get
                Return Referencia(_PtoVta, "pto_vta", pto_vta_id)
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
                Return Referencia(_Usuario, "usuario", usuario_id)
            End Get
        End Property

        Private _lst_ReciboLinea As List(Of recibo_linea)
        Public Property lst_ReciboLinea As List(Of recibo_linea)
            Get
                Return Hijos(_lst_ReciboLinea, "recibo_linea", "recibo_id", id)
            End Get
            Set(value As List(Of recibo_linea))
                _lst_ReciboLinea = value
            End Set
        End Property

        Private _lst_Pago As List(Of pago)
        Public ReadOnly Property lst_Pago As List(Of pago)
            Get
                Return Hijos(_lst_Pago, "pago", "recibo_id", id)
            End Get
        End Property

        Private _vContrato As contrato
        ''' <summary>The contract the receipt collects (adicional contrato_id; empty when none).</summary>
        Public ReadOnly Property vContrato As contrato
            Get
                Return Referencia(_vContrato, "contrato", CInt(If(getAdicional("contrato_id"), 0)))
            End Get
        End Property

        ''' <summary>The sum of the lines.</summary>
        Public ReadOnly Property v_total As Decimal
            Get
                Return lst_ReciboLinea.Sum(Function(x) x.importe)
            End Get
        End Property

        Public ReadOnly Property v_PrefijoTipoNro As String
            Get
                Return "RE " & tipo & " " & nro_recibo
            End Get
        End Property

        Public ReadOnly Property vUsuarioNombre As String
            Get
                Return Usuario.nombre
            End Get
        End Property

        ''' <summary>The client's current-account balance after the receipt (adicional saldo_cc).</summary>
        Public ReadOnly Property vSaldoCCAdic As Decimal
            Get
                Return CDec(If(getAdicional(vNombreAdicSaldoCC), 0))
            End Get
        End Property

        ''' <summary>The balance of the client's unreconciled lines after the receipt (adicional saldo_prueba_cc).</summary>
        Public ReadOnly Property vSaldoPruebaCCAdic As Decimal
            Get
                Return CDec(If(getAdicional("saldo_prueba_cc"), 0))
            End Get
        End Property

        ''' <summary>The names of the receipt's forms of payment.</summary>
        Public ReadOnly Property vDetallePagosAbrev As String
            Get
                Return String.Join(", ", Tabla(Conn, "SELECT DISTINCT fp.nombre FROM pago p JOIN forma_pago fp ON fp.id = p.forma_pago_id WHERE p.recibo_id = @p0", id).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
            End Get
        End Property

        ''' <summary>The months (MM/yyyy) of the invoices the receipt collects.</summary>
        Public ReadOnly Property vMesesCobrados As String
            Get
                Return String.Join(", ", lst_ReciboLinea.FindAll(Function(x) x.factura_id > 0).OrderBy(Function(x) x.Factura.fecha).Select(Function(x) x.Factura.fecha.ToString("MM/yyyy")).Distinct)
            End Get
        End Property

        ''' <summary>The lines summed by description, as rows of id, descripcion and importe.</summary>
        Public Function getLineasAgrupadas() As List(Of Object)
            Return lst_ReciboLinea.GroupBy(Function(x) x.descripcion).Select(Function(g) CObj(New With {g.First.id, .descripcion = g.Key, .importe = g.Sum(Function(x) x.importe)})).ToList
        End Function

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of recibo)
            Return Consultar(Of recibo)(Conn, "SELECT * FROM recibo WHERE id IN (@p0) ORDER BY id", Ids)
        End Function

        Public Shared Function FillListByProcesoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of recibo)
            Return Consultar(Of recibo)(Conn, "SELECT * FROM recibo WHERE proceso_id IN (@p0) ORDER BY id", Ids)
        End Function

        ''' <summary>The receipts annulled by the given operations.</summary>
        Public Shared Function FillListByProcesoAnuladoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of recibo)
            Return Consultar(Of recibo)(Conn, "SELECT * FROM recibo WHERE anulado IN (@p0) ORDER BY id", Ids)
        End Function

        ''' <summary>
        ''' The receipts dated desde..hasta (whole days, or to the minute with filtrarPorHora) of a client
        ''' (entidad_id) and a collector (usuario_id) (0: all); of a branch (sucursal_id, left out: the session's; 0, "(TODAS)": all),
        ''' of every branch (todasSucursales) or of every company's branch (todasEmpresas); conciliated
        ''' "SI" / "NO" (else both); with the annulled ones (conAnulados); of a cash register (caja_id, 0: all).
        ''' </summary>
        Public Shared Function FillListByFilter(ByVal Conn As MySqlConnection, ByVal desde As Date, ByVal hasta As Date, Optional ByVal entidad_id As Integer = 0,
                                                Optional ByVal todasSucursales As Boolean = False, Optional ByVal usuario_id As Integer = 0, Optional ByVal conciliados As String = "AMBOS",
                                                Optional ByVal conAnulados As Boolean = False, Optional ByVal sucursal_id As Integer = -1, Optional ByVal filtrarPorHora As Boolean = False,
                                                Optional ByVal caja_id As Integer = 0, Optional ByVal todasEmpresas As Boolean = False) As List(Of recibo)
            Dim F As New Filtro
            If filtrarPorHora Then
                F.Donde("r.fechahora>=" & F.P(desde))
                F.Donde("r.fechahora<=" & F.P(hasta))
            Else
                F.Donde("r.fechahora>=" & F.P(desde.Date))
                F.Donde("r.fechahora<" & F.P(hasta.Date.AddDays(1)))
            End If
            If Not todasSucursales AndAlso Not todasEmpresas AndAlso sucursal_id <> 0 Then F.Donde("r.sucursal_id=" & F.P(If(sucursal_id > 0, sucursal_id, factura.SucursalSesion())))
            If todasSucursales AndAlso Not todasEmpresas Then F.Donde("r.sucursal_id IN (SELECT s.id FROM sucursal s JOIN sucursal ss ON ss.empresa_id=s.empresa_id WHERE ss.id=" & F.P(factura.SucursalSesion()) & ")")
            If entidad_id > 0 Then F.Donde("r.cliente_id=" & F.P(entidad_id))
            If usuario_id > 0 Then F.Donde("r.usuario_id=" & F.P(usuario_id))
            Select Case If(conciliados, "").ToUpper
                Case "SI" : F.Donde("r.conciliado=1")
                Case "NO" : F.Donde("r.conciliado=0")
            End Select
            If Not conAnulados Then F.Donde("COALESCE(r.anulado,0)=0")
            If caja_id > 0 Then F.Donde("p.caja_operacion_id IN (SELECT id FROM caja_operacion WHERE caja_id=" & F.P(caja_id) & ")")
            Return F.Consultar(Of recibo)("SELECT r.* FROM recibo r LEFT JOIN proceso p ON p.id=r.proceso_id", "ORDER BY r.fechahora, r.id", Conn)
        End Function

    End Class

End Namespace
