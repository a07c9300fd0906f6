Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A withholding made in a payment order (certificate nro_retencion), booked under proceso_id.</summary>
    Public Class orden_pago_retencion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property orden_pago_id As Integer
        Public Property pago_prov_id As Integer
        ''' <summary>
        ''' proceso_id is the operation that booked the withholding, and it is the column
        ''' FillListByProcesoIds filters on.
        ''' </summary>
        Public Property proceso_id As Integer
        Public Property retencion_id As Integer
        Public Property nro_retencion As String = ""
        Public Property importe_retenido As Decimal

        Private _Retencion As retencion
        Public ReadOnly Property Retencion As retencion
            Get
                ' Loaded through Referencia by retencion_id. orden_pago.getPagosRetenciones reads
                ' its nombre for each withholding row.
                Return Referencia(_Retencion, "retencion", retencion_id)
            End Get
        End Property

        ''' <summary>The certificate number, as the supplier statement compares it with the ledger's comprobante.</summary>
        Public ReadOnly Property num_comprob As String
            Get
                Return nro_retencion
            End Get
        End Property

        Public Shared Function FillListByOrdenPagoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of orden_pago_retencion)
            ' Gets the withholdings of several payment orders in one query, ordered by id rather
            ' than grouped by order.
            Return Consultar(Of orden_pago_retencion)(Conn, "SELECT * FROM orden_pago_retencion WHERE orden_pago_id IN (@p0) ORDER BY id", Ids)
        End Function

        Public Shared Function FillListByProcesoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of orden_pago_retencion)
            ' Returns the withholdings booked by the given operations, in id order.
            Return Consultar(Of orden_pago_retencion)(Conn, "SELECT * FROM orden_pago_retencion WHERE proceso_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
