Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A credit or debit note line (cred_deb_linea_id, of the note factura_id) applied to a line of
    ''' an invoice (factura_linea_id); origen is the cause of the note (a DEVOLUCION of an invoice, ...).
    ''' </summary>
    Public Class cred_deb
        Inherits EntidadBase

        Public Property id As Integer
        Public Property factura_id As Integer
        Public Property factura_linea_id As Integer
        Public Property cred_deb_linea_id As Integer
        Public Property cred_deb_origen_id As Integer
        Public Property vendedor_id As Integer

        Private _Factura As factura
        Public ReadOnly Property Factura As factura
            Get
                Return Referencia(_Factura, "factura", factura_id)
            End Get
        End Property

        Private _origen As cred_deb_origen
        ''' <summary>The cause of the note (Nothing when none).</summary>
        Public ReadOnly Property origen As cred_deb_origen
            Get
                Return Relacion(_origen, "cred_deb_origen", cred_deb_origen_id)
            End Get
        End Property

        Public Shared Function FillListByCredDebLineaIDS(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of cred_deb)
            Return Consultar(Of cred_deb)(Conn, "SELECT * FROM cred_deb WHERE cred_deb_linea_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
