Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A line of a bank expense (table banco_gasto_linea).</summary>
    Public Class banco_gasto_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property banco_gasto_id As Integer
        Public Property proceso_id As Integer
        Public Property gasto_tipo_id As Integer
        Public Property importe As Decimal

        Public Shared Function FillListByProcesoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of banco_gasto_linea)
            Return Consultar(Of banco_gasto_linea)(Conn, "SELECT * FROM banco_gasto_linea WHERE proceso_id IN (@p0) ORDER BY id", Ids)
        End Function
    End Class

End Namespace
