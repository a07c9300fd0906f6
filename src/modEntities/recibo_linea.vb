Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A line of a receipt: the amount of it applied to an instalment (comprobante, cuota, vencimiento)
    ''' of an invoice, of an economic aid, or to an account. adicional holds extra values as a JSON object.
    ''' </summary>
    Public Class recibo_linea
        Inherits EntidadBase

        ''' <summary>The alias of recibo_linea in the queries that select CAMPOS.</summary>
        Protected Const prefijo As String = "r"
        Public Const CAMPOS As String = "r.id, r.recibo_id, r.factura_id, r.ayuda_economica_id, r.cuenta_id, r.comprobante, r.cuota, r.vencimiento, r.importe, r.adicional"

        Public Property id As Integer
        Public Property recibo_id As Integer
        Public Property factura_id As Integer
        Public Property ayuda_economica_id As Integer
        ''' <summary>The account a line with no invoice is applied to.</summary>
        Public Property cuenta_id As Integer
        Public Property comprobante As String = ""
        Public Property cuota As Integer = 1
        Public Property vencimiento As Date
        Public Property importe As Decimal

        Private _Recibo As recibo
        Public Property Recibo As recibo
            Get
                If _Recibo Is Nothing Then _Recibo = If(PorId(Of recibo)(ClsVariablesSesion.Instancia.getConn, "recibo", recibo_id), New recibo)
                Return _Recibo
            End Get
            Set(value As recibo)
                _Recibo = value
            End Set
        End Property

        Private _Factura As factura
        Public Property Factura As factura
            Get
                If _Factura Is Nothing Then _Factura = If(PorId(Of factura)(ClsVariablesSesion.Instancia.getConn, "factura", factura_id), New factura)
                Return _Factura
            End Get
            Set(value As factura)
                _Factura = value
            End Set
        End Property

        Private _AyudaEconomica As ayuda_economica
        Public ReadOnly Property AyudaEconomica As ayuda_economica
            Get
                Return Referencia(_AyudaEconomica, "ayuda_economica", ayuda_economica_id)
            End Get
        End Property

        Public ReadOnly Property Proceso As proceso
            Get
                Return Recibo.Proceso
            End Get
        End Property

        Public ReadOnly Property Cliente As cliente
            Get
                Return Recibo.Cliente
            End Get
        End Property

        Public ReadOnly Property factura_sucursal_id As Integer
            Get
                Return Factura.sucursal_id
            End Get
        End Property

        Public ReadOnly Property Monto As Decimal
            Get
                Return importe
            End Get
        End Property

        Public ReadOnly Property vSubtotal As Decimal
            Get
                Return importe
            End Get
        End Property

        ''' <summary>
        ''' The change given back in the operation proceso_id (its pago rows marked vuelto), counted on the
        ''' receipt's first line only; 0 on the other lines.
        ''' </summary>
        Public Function Vuelto(ByVal proceso_id As Integer) As Decimal
            If Recibo.lst_ReciboLinea.Count > 0 AndAlso Recibo.lst_ReciboLinea.Min(Function(x) x.id) <> id Then Return 0
            Return CDec(If(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT SUM(importe) FROM pago WHERE proceso_id=@p0 AND vuelto=1", proceso_id), 0D))
        End Function

        ''' <summary>The invoice's balance after the receipt (adicional saldo_factura).</summary>
        Public ReadOnly Property vSaldoFacturaAdic As Decimal
            Get
                Return CDec(If(getAdicional("saldo_factura"), 0))
            End Get
        End Property

        Public ReadOnly Property vTieneSaldoFactura As Boolean
            Get
                Return getAdicional("saldo_factura") IsNot Nothing
            End Get
        End Property

        Private _Cuenta As cuenta
        Public ReadOnly Property vDescripcionCuenta As String
            Get
                Return Referencia(_Cuenta, "cuenta", cuenta_id).descripcion
            End Get
        End Property

        ''' <summary>The invoice's number, or the account's description for a line with no invoice.</summary>
        Public ReadOnly Property descripcion As String
            Get
                Return If(factura_id > 0, Factura.v_PrefijoTipoNro, vDescripcionCuenta)
            End Get
        End Property

        ''' <summary>Copies a result row into O (the columns to the properties of the same name).</summary>
        Public Sub CargarFila(ByVal Fila As DataRow, ByVal O As Object)
            Cargar(Fila, O)
        End Sub

        Public Shared Function FillListByRecibosIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of recibo_linea)
            Return Consultar(Of recibo_linea)(Conn, "SELECT * FROM recibo_linea WHERE recibo_id IN (@p0) ORDER BY id", Ids)
        End Function

        Public Shared Function FillListByFacturaIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of recibo_linea)
            Return Consultar(Of recibo_linea)(Conn, "SELECT * FROM recibo_linea WHERE factura_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
