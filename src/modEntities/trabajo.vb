Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A job of the workshop's catalogue (table trabajo), classed in a rubro.</summary>
    Public Class trabajo
        Inherits EntidadBase

        Public Property id As Integer
        Public Property descripcion As String = ""
        Public Property rubro_id As Integer

        Private _Rubro As rubro
        Public Property Rubro As rubro
            Get
                Return Referencia(_Rubro, "rubro", rubro_id)
            End Get
            Set(value As rubro)
                _Rubro = value
            End Set
        End Property

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of trabajo)
            Return Consultar(Of trabajo)(_Conexion, "SELECT * FROM trabajo WHERE id IN (@p0)", Ids)
        End Function

        ''' <summary>The jobs whose SQL condition Filtro holds (alias i), ordered by Orden when given.</summary>
        Public Shared Function FillList(ByRef _Conexion As MySqlConnection, ByVal Filtro As String, ByVal Orden As String) As List(Of trabajo)
            Return Consultar(Of trabajo)(_Conexion, "SELECT i.* FROM trabajo i WHERE " & If(Filtro = "", "1", Filtro) & If(Orden = "", "", " ORDER BY " & Orden))
        End Function

    End Class

End Namespace
