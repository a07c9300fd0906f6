Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A product brand (table marca).</summary>
    Public Class marca
        Inherits EntidadBase

        Public Property id As Integer
        Public Property descripcion As String = ""
        ''' <summary>What the brand applies to (PRODUCTO, ...).</summary>
        Public Property pertenece As String = ""

        Public Shared Function FillList(ByRef _Conexion As MySqlConnection) As List(Of marca)
            Return Consultar(Of marca)(_Conexion, "SELECT * FROM marca ORDER BY descripcion")
        End Function

    End Class

End Namespace
