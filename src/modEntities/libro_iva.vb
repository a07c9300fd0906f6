Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A VAT book of a period (tipo COMPRA or VENTA) of a branch.</summary>
    Public Class libro_iva
        Inherits EntidadBase

        Public Property id As Integer
        Public Property periodo As Date
        Public Property tipo As String = ""
        Public Property sucursal_id As Integer

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of libro_iva)
            Return Consultar(Of libro_iva)(Conn, "SELECT * FROM libro_iva WHERE id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
