Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A priced variant of a job (table trabajo_precio).</summary>
    Public Class trabajo_precio
        Inherits EntidadBase

        Public Property id As Integer
        Public Property trabajo_id As Integer
        Public Property descripcion As String = ""
        Public Property observacion As String = ""
        Public Property variacion As String = ""
        Public Property precio As Decimal
        Public Property costo As Decimal

        Private _Trabajo As trabajo
        Public Property Trabajo As trabajo
            Get
                Return Referencia(_Trabajo, "trabajo", trabajo_id)
            End Get
            Set(value As trabajo)
                _Trabajo = value
            End Set
        End Property

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByRef _Conexion As MySqlConnection, Optional ByVal Trans As MySqlTransaction = Nothing, Optional ByVal p3 As Integer = 0) As List(Of trabajo_precio)
            Return Consultar(Of trabajo_precio)(_Conexion, "SELECT * FROM trabajo_precio WHERE id IN (@p0)", Ids)
        End Function

        ''' <summary>The job prices whose SQL condition Filtro holds (alias i), ordered by Orden when given.</summary>
        Public Shared Function FillList(ByRef _Conexion As MySqlConnection, ByVal Filtro As String, ByVal Orden As String) As List(Of trabajo_precio)
            Return Consultar(Of trabajo_precio)(_Conexion, "SELECT i.* FROM trabajo_precio i WHERE " & If(Filtro = "", "1", Filtro) & If(Orden = "", "", " ORDER BY " & Orden))
        End Function

    End Class

End Namespace
