Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A line of an expense: cantidad times importe (VAT included when iva is set) of an expense type,
    ''' or a tax amount of impuesto_id. The queries also bring the expense's supplier, date and voucher.
    ''' </summary>
    Public Class gasto_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property gasto_id As Integer
        Public Property gasto_tipo_id As Integer
        Public Property impuesto_id As Integer
        Public Property centro_costo_id As Integer
        Public Property descripcion As String = ""
        Public Property cantidad As Decimal = 1
        Public Property importe As Decimal
        Public Property iva As Decimal
        Public Property proceso_id As Integer
        Public Property proveedor_id As Integer
        Public Property fecha As Date
        Public Property vencimiento As Date
        Public Property tipo As String = ""
        Public Property comprobante As String = ""
        Public Property sucursal_id As Integer
        Public Property sucursal_nombre As String = ""

        Private _Gasto_tipo As gasto_tipo
        Public ReadOnly Property Gasto_tipo As gasto_tipo
            Get
                Return Referencia(_Gasto_tipo, "gasto_tipo", gasto_tipo_id)
            End Get
        End Property

        Private _Impuesto As impuesto
        Public ReadOnly Property Impuesto As impuesto
            Get
                Return Referencia(_Impuesto, "impuesto", impuesto_id)
            End Get
        End Property

        Public ReadOnly Property v_tieneIva As Boolean
            Get
                Return iva > 0
            End Get
        End Property

        ''' <summary>The unit amount without its VAT.</summary>
        Public ReadOnly Property vImporteSinIva As Decimal
            Get
                Return If(v_tieneIva, importe * 100 / (100 + iva), importe)
            End Get
        End Property

        ''' <summary>The VAT of the line (all units).</summary>
        Public ReadOnly Property v_ivaValor As Decimal
            Get
                Return (importe - vImporteSinIva) * cantidad
            End Get
        End Property

        Private Const SELECT_GL As String = "SELECT gl.*, g.proceso_id, g.proveedor_id, g.fecha, g.vencimiento, g.tipo, g.comprobante, g.sucursal_id, IFNULL(s.nombre, '') AS sucursal_nombre FROM gasto_linea gl JOIN gasto g ON g.id=gl.gasto_id LEFT JOIN sucursal s ON s.id=g.sucursal_id"

        Public Shared Function FillListByGastoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of gasto_linea)
            Return Consultar(Of gasto_linea)(Conn, SELECT_GL & " WHERE gl.gasto_id IN (@p0) ORDER BY gl.id", Ids)
        End Function

        ''' <summary>The lines of the expenses dated desde..hasta (whole days) of a branch (0: all), whose entry is reconciled or not (Nothing: both).</summary>
        Public Shared Function FillListByFilter(ByVal Conn As MySqlConnection, ByVal desde As Date, ByVal hasta As Date, Optional ByVal sucursal_id As Integer = 0, Optional ByVal conciliados As Boolean? = Nothing) As List(Of gasto_linea)
            Dim F As New Filtro
            F.Donde("g.fecha>=" & F.P(desde.Date))
            F.Donde("g.fecha<" & F.P(hasta.Date.AddDays(1)))
            If sucursal_id > 0 Then F.Donde("g.sucursal_id=" & F.P(sucursal_id))
            If conciliados IsNot Nothing Then F.Donde("EXISTS (SELECT 1 FROM libro_diario l WHERE l.proceso_id=g.proceso_id AND l.conciliado=" & F.P(conciliados.Value) & ")")
            Return F.Consultar(Of gasto_linea)(SELECT_GL, "ORDER BY g.fecha, gl.id", Conn)
        End Function

    End Class

End Namespace
