Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A job that is sold (table trabajo), of a rubro.</summary>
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
                ' The setter fills only the backing field handed to Referencia and leaves rubro_id
                ' as it was, so the two can name different rubros until rubro_id is set as well.
                _Rubro = value
            End Set
        End Property

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of trabajo)
            Return Consultar(Of trabajo)(Conn, "SELECT * FROM trabajo WHERE id IN (@p0) ORDER BY id", Ids)
        End Function

        Public Shared Function FillList(ByVal Conn As MySqlConnection, ByVal Filtro As String, ByVal Orden As String) As List(Of trabajo)
            ' Filtro and Orden go into the SQL text as given and each is skipped when empty or
            ' Nothing; the alias i lets them name columns such as "i.rubro_id = 3" or
            ' "i.descripcion".
            Return Consultar(Of trabajo)(Conn, "SELECT i.* FROM trabajo i" & If(Filtro <> "", " WHERE " & Filtro, "") & If(Orden <> "", " ORDER BY " & Orden, ""))
        End Function

    End Class

End Namespace
