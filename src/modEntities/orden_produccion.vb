Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A production order (table orden_produccion) whose units the stock movements record.</summary>
    Public Class orden_produccion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nro_orden As String = ""
        Public Property fechahora As Date

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of orden_produccion)
            ' Gets production orders for a list of ids in one query, in id order. Ids with no row
            ' are absent from the result.
            Return Consultar(Of orden_produccion)(_Conexion, "SELECT * FROM orden_produccion WHERE id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
