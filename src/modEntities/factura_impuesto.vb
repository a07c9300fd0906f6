Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A tax or surcharge of an invoice (table factura_impuesto): importe of impuesto_id.</summary>
    Public Class factura_impuesto
        Inherits EntidadBase

        Public Property id As Integer
        Public Property factura_id As Integer
        Public Property impuesto_id As Integer
        Public Property importe As Decimal

        Private _Impuesto As impuesto
        ''' <summary>
        ''' factura_electronica.fe_Tributos reads nombre and valor from here for each tax of the
        ''' voucher.
        ''' </summary>
        Public Property Impuesto As impuesto
            Get
                Return Referencia(_Impuesto, "impuesto", impuesto_id)
            End Get
            Set(value As impuesto)
                ' The getter passes this field, with impuesto_id, to Referencia.
                _Impuesto = value
            End Set
        End Property

        Public Shared Function FillListByFacturaIDS(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of factura_impuesto)
            ' The whole id list is the single parameter @p0 of IN; rows come back in id order
            ' across all the invoices, not grouped by invoice.
            Return Consultar(Of factura_impuesto)(Conn, "SELECT * FROM factura_impuesto WHERE factura_id IN (@p0) ORDER BY id", ids)
        End Function

    End Class

End Namespace
