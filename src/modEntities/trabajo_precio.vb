Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A price of a job (table trabajo_precio).</summary>
    Public Class trabajo_precio
        Inherits EntidadBase

        Public Property id As Integer
        Public Property trabajo_id As Integer
        Public Property precio As Decimal
        ''' <summary>
        ''' A new price starts with moneda_id 1 until it is set.
        ''' </summary>
        Public Property moneda_id As Integer = 1
        Public Property observacion As String = ""
        Public Property descripcion As String = ""

        Private _Trabajo As trabajo
        Public Property Trabajo As trabajo
            Get
                Return Referencia(_Trabajo, "trabajo", trabajo_id)
            End Get
            Set(value As trabajo)
                ' As in trabajo.Rubro, the setter fills only the backing field and does not change
                ' trabajo_id.
                _Trabajo = value
            End Set
        End Property

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection, Optional ByVal Trans As MySqlTransaction = Nothing, Optional ByVal p3 As Integer = 0) As List(Of trabajo_precio)
            ' Selects prices by their own ids, not by trabajo_id, in one query for the whole list,
            ' ordered by id.
            Return Consultar(Of trabajo_precio)(Conn, "SELECT * FROM trabajo_precio WHERE id IN (@p0) ORDER BY id", Ids)
        End Function

        Public Shared Function FillList(ByVal Conn As MySqlConnection, ByVal Filtro As String, ByVal Orden As String) As List(Of trabajo_precio)
            ' Filtro and Orden go into the SQL text as given and each is skipped when empty or
            ' Nothing; the alias i lets a filter such as "i.trabajo_id = 7" or an order such as
            ' "i.precio DESC" name this table's columns.
            Return Consultar(Of trabajo_precio)(Conn, "SELECT i.* FROM trabajo_precio i" & If(Filtro <> "", " WHERE " & Filtro, "") & If(Orden <> "", " ORDER BY " & Orden, ""))
        End Function

    End Class

End Namespace
