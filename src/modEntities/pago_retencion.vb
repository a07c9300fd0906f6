Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A withholding (certificate nro_retencion) suffered in a client's payment.</summary>
    Public Class pago_retencion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property pago_id As Integer
        ''' <summary>
        ''' The withholding type, which Retencion resolves. nro_retencion holds the certificate
        ''' number separately.
        ''' </summary>
        Public Property retencion_id As Integer
        Public Property nro_retencion As String = ""
        Public Property fecha As Date
        Public Property importe As Decimal

        Private _Retencion As retencion
        ''' <summary>
        ''' The getter hands Referencia its backing field, the table name and retencion_id.
        ''' </summary>
        Public ReadOnly Property Retencion As retencion
            Get
                Return Referencia(_Retencion, "retencion", retencion_id)
            End Get
        End Property

        ''' <summary>
        ''' Returns every withholding row of several payments in one query, ordered by id.
        ''' pago.PagoRetencion loads only the lowest-id row of a single payment, and an empty object
        ''' when there is none.
        ''' </summary>
        Public Shared Function FillListByPagoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of pago_retencion)
            Return Consultar(Of pago_retencion)(Conn, "SELECT * FROM pago_retencion WHERE pago_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
