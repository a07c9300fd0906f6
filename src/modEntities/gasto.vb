Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>An expense voucher of a supplier (tipo and comprobante as printed), booked under proceso_id.</summary>
    Public Class gasto
        Inherits EntidadBase

        Public Property id As Integer
        Public Property proceso_id As Integer
        Public Property proveedor_id As Integer
        Public Property sucursal_id As Integer
        Public Property tarjeta_percepcion_id As Integer
        Public Property fecha As Date
        Public Property vencimiento As Date
        Public Property tipo As String = ""
        Public Property comprobante As String = ""
        Public Property descripcion As String = ""
        Public Property importe As Decimal

        Private _lst_GastoLinea As List(Of gasto_linea)
        ''' <summary>
        ''' The lines are the gasto_linea rows whose gasto_id equals this id, read through Hijos, so
        ''' id must be set before the first read. The setter lets a list loaded elsewhere be
        ''' assigned.
        ''' </summary>
        Public Property lst_GastoLinea As List(Of gasto_linea)
            Get
                Return Hijos(_lst_GastoLinea, "gasto_linea", "gasto_id", id)
            End Get
            Set(value As List(Of gasto_linea))
                _lst_GastoLinea = value
            End Set
        End Property

        Private _lst_OrdenPagoLinea As List(Of orden_pago_linea)
        ''' <summary>
        ''' Read-only, unlike lst_GastoLinea. It looks up orden_pago_linea rows by the same gasto_id
        ''' key.
        ''' </summary>
        Public ReadOnly Property lst_OrdenPagoLinea As List(Of orden_pago_linea)
            Get
                Return Hijos(_lst_OrdenPagoLinea, "orden_pago_linea", "gasto_id", id)
            End Get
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

        ''' <summary>The sum of the lines (quantity times amount).</summary>
        Public ReadOnly Property v_Total As Decimal
            Get
                Return lst_GastoLinea.Sum(Function(x) x.cantidad * x.importe)
            End Get
        End Property

        ''' <summary>The sum of the lines without their VAT.</summary>
        Public ReadOnly Property vTotalNeto As Decimal
            Get
                Return lst_GastoLinea.Sum(Function(x) x.cantidad * x.vImporteSinIva)
            End Get
        End Property

        ''' <summary>The accounts of the expense types of the lines (the net of the voucher).</summary>
        Public ReadOnly Property v_cuentasNeto As List(Of cuenta)
            Get
                ' Lines with gasto_tipo_id 0, such as tax lines of an impuesto, are skipped. The
                ' result holds one account per remaining line, so an account repeats when several
                ' lines share an expense type.
                Return lst_GastoLinea.Where(Function(x) x.gasto_tipo_id > 0).Select(Function(x) x.Gasto_tipo.Cuenta).ToList
            End Get
        End Property

        Public Shared Function FillListByProcesoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of gasto)
            ' The id list is bound to @p0 inside IN. Vouchers come back in id order.
            Return Consultar(Of gasto)(Conn, "SELECT * FROM gasto WHERE proceso_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
