Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A row of the table fiscal_lote_linea: an invoice of a fiscal batch.</summary>
    Public Class fiscal_lote_linea
        Inherits EntidadBase

        Public Property id As Integer
        ''' <summary>
        ''' Each row links a batch (fiscal_lote.id) to one invoice; fiscal_lote counts and totals
        ''' its invoices through these rows.
        ''' </summary>
        Public Property fiscal_lote_id As Integer
        Public Property factura_id As Integer

        ''' <summary>
        ''' Every matching row is returned in id order, so an invoice linked to several batches
        ''' appears once per link.
        ''' </summary>
        Public Shared Function FillListByFacturaIDs(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of fiscal_lote_linea)
            Return Consultar(Of fiscal_lote_linea)(Conn, "SELECT * FROM fiscal_lote_linea WHERE factura_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
