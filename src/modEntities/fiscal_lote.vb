Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A row of the table fiscal_lote: a fiscal printer's closed batch (Z) of vouchers.</summary>
    Public Class fiscal_lote
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nro_lote As Integer
        Public Property fecha_cierre As Date

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of fiscal_lote)
            Return Consultar(Of fiscal_lote)(Conn, "SELECT * FROM fiscal_lote WHERE id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
