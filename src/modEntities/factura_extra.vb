Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>An extra amount of an invoice in a currency (table factura_extra), such as a freight or a difference of exchange.</summary>
    Public Class factura_extra
        Inherits EntidadBase

        Public Property id As Integer
        Public Property factura_id As Integer
        Public Property moneda_id As Integer
        Public Property importe As Decimal
        Public Property cotizacion As Decimal = 1

        Private _Moneda As moneda
        Public ReadOnly Property Moneda As moneda
            Get
                Return Referencia(_Moneda, "moneda", moneda_id)
            End Get
        End Property

        ''' <summary>The amount in pesos: importe at the quotation it was recorded with.</summary>
        Public ReadOnly Property v_ImportePeso As Decimal
            Get
                Return importe * cotizacion
            End Get
        End Property

        Public Shared Function FillListByFacturaIDS(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of factura_extra)
            Return Consultar(Of factura_extra)(Conn, "SELECT * FROM factura_extra WHERE factura_id IN (@p0) ORDER BY id", ids)
        End Function

    End Class

End Namespace
