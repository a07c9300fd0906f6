Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A bank expense (table banco_gasto) of a bank account.</summary>
    Public Class banco_gasto
        Inherits EntidadBase

        Public Property id As Integer
        Public Property proceso_id As Integer
        Public Property banco_sucursal_cuenta_id As Integer
        Public Property fecha As Date

        Public Shared Function FillListByProcesoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of banco_gasto)
            Return Consultar(Of banco_gasto)(Conn, "SELECT * FROM banco_gasto WHERE proceso_id IN (@p0) ORDER BY id", Ids)
        End Function
    End Class

End Namespace
