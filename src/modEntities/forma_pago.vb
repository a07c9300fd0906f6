Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A payment form (cash, card, current account, advance, ...) and the account it posts to.</summary>
    Public Class forma_pago
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property tipo As String = ""
        Public Property aplicable As String = ""
        Public Property cuenta_id As Integer
        ''' <summary>
        ''' New forms default to the moneda with id 1 until another is set.
        ''' </summary>
        Public Property moneda_id As Integer = 1
        Public Property orden As Integer
        Public Property comprobante_caja_adic As Boolean
        Public Property Activo As Boolean = True
        Public Property EstadoFila As String = ""

        Private _Cuenta As cuenta
        Public Property Cuenta As cuenta
            Get
                ' The account is loaded on the first read and then cached. If no row matches
                ' cuenta_id, an empty cuenta is used instead, so callers never get Nothing.
                ' Changing cuenta_id later does not refresh the cache.
                If _Cuenta Is Nothing Then _Cuenta = If(PorId(Of cuenta)(ClsVariablesSesion.Instancia.getConn, "cuenta", cuenta_id), New cuenta)
                Return _Cuenta
            End Get
            Set(value As cuenta)
                ' Setting the cached object does not change cuenta_id, and cuenta_id is what
                ' Insert and Update write.
                _Cuenta = value
            End Set
        End Property

        Private _lst_forma_pago_sucursal As List(Of forma_pago_sucursal)
        Public Property lst_forma_pago_sucursal As List(Of forma_pago_sucursal)
            Get
                ' Loaded once on the first read, using the current id. A form that has not been
                ' inserted yet queries with id 0.
                If _lst_forma_pago_sucursal Is Nothing Then _lst_forma_pago_sucursal = Consultar(Of forma_pago_sucursal)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM forma_pago_sucursal WHERE forma_pago_id=@p0", id)
                Return _lst_forma_pago_sucursal
            End Get
            Set(value As List(Of forma_pago_sucursal))
                _lst_forma_pago_sucursal = value
            End Set
        End Property

        ''' <summary>Whether the cash report lists this form on a receipt of its own.</summary>
        Private _Moneda As moneda
        Public ReadOnly Property Moneda As moneda
            Get
                ' Looked up by table name and moneda_id through Referencia, with _Moneda passed as
                ' its cache.
                Return Referencia(_Moneda, "moneda", moneda_id)
            End Get
        End Property

        Public ReadOnly Property monedaNombre As String
            Get
                Return Moneda.nombre
            End Get
        End Property

        Public ReadOnly Property vComprobanteCajaAdic As Boolean
            Get
                Return comprobante_caja_adic
            End Get
        End Property

        ''' <summary>Whether it is paid at once: neither current account nor voucher (VALE).</summary>
        Public ReadOnly Property vContado As Boolean
            Get
                ' The tipo is compared as an exact string. For example, "EFECTIVO" gives True,
                ' while "CTA CTE" and "VALE" give False.
                Return tipo <> "CTA CTE" AndAlso tipo <> "VALE"
            End Get
        End Property

        ''' <summary>Its title on the listings: its name.</summary>
        Public ReadOnly Property v_titulo As String
            Get
                Return nombre
            End Get
        End Property

        Public Function Clone() As forma_pago
            ' MemberwiseClone makes a shallow copy, so the clone shares the cached Cuenta and
            ' branch list with the original.
            Return DirectCast(MemberwiseClone(), forma_pago)
        End Function

        Public Function Insert(ByVal Conn As MySqlConnection, Optional ByVal Trn As MySqlTransaction = Nothing) As Integer
            ' The parameters @p0 to @p6 follow the argument order. The value Ejecutar returns is
            ' stored as this form's id and is also returned.
            id = CInt(Ejecutar(Conn, "INSERT INTO forma_pago (nombre, tipo, aplicable, cuenta_id, moneda_id, orden, comprobante_caja_adic) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)",
                               nombre, tipo, aplicable, cuenta_id, moneda_id, orden, comprobante_caja_adic))
            Return id
        End Function

        Public Sub Update(ByVal Conn As MySqlConnection, Optional ByVal Trn As MySqlTransaction = Nothing)
            ' The id goes last as @p7, so the argument order must match the placeholders.
            Ejecutar(Conn, "UPDATE forma_pago SET nombre=@p0, tipo=@p1, aplicable=@p2, cuenta_id=@p3, moneda_id=@p4, orden=@p5, comprobante_caja_adic=@p6 WHERE id=@p7",
                     nombre, tipo, aplicable, cuenta_id, moneda_id, orden, comprobante_caja_adic, id)
        End Sub

        Public Sub Delete(ByVal Conn As MySqlConnection, Optional ByVal Trn As MySqlTransaction = Nothing)
            ' Only the forma_pago row is removed. Its forma_pago_sucursal rows are removed
            ' separately by DeleteFormaPagoSucursal.
            Ejecutar(Conn, "DELETE FROM forma_pago WHERE id=@p0", id)
        End Sub

        Public Sub DeleteFormaPagoSucursal(ByVal Conn As MySqlConnection, Optional ByVal Trn As MySqlTransaction = Nothing)
            ' The cached lst_forma_pago_sucursal is left as it is, so it can still show the
            ' deleted rows.
            Ejecutar(Conn, "DELETE FROM forma_pago_sucursal WHERE forma_pago_id=@p0", id)
        End Sub

    End Class

End Namespace
