Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A row of the table cliente_cliente_cat: a client (entidad_id) in a category.</summary>
    Public Class cliente_cliente_cat
        Inherits EntidadBase

        Public Property id As Integer
        Public Property entidad_id As Integer
        Public Property cliente_categoria_id As Integer

        ''' <summary>
        ''' A read-only alias of entidad_id.
        ''' </summary>
        Public ReadOnly Property cliente_id As Integer
            Get
                Return entidad_id
            End Get
        End Property

        ''' <summary>The name of the category.</summary>
        Public ReadOnly Property desc_cat As String
            Get
                ' Reads through the lazy Cliente_categoria, so the first call queries, and a
                ' missing category gives the empty default instead of an error.
                Return Cliente_categoria.categoria
            End Get
        End Property

        Public Property Cliente_categoria As cliente_categoria
            Get
                ' When PorId finds no row, a new empty category is stored, so later reads do not
                ' query again. The setter lets a caller supply a loaded category and skip the
                ' query entirely.
                If _Cliente_categoria Is Nothing Then _Cliente_categoria = If(PorId(Of cliente_categoria)(ClsVariablesSesion.Instancia.getConn, "cliente_categoria", cliente_categoria_id), New cliente_categoria)
                Return _Cliente_categoria
            End Get
            Set(value As cliente_categoria)
                _Cliente_categoria = value
            End Set
        End Property
        Private _Cliente_categoria As cliente_categoria

        Public Shared Function FillListByClienteIds(Ids As List(Of Integer), Conn As MySqlConnection) As List(Of cliente_cliente_cat)
            ' The whole list is passed as the single value for @p0. Ordering by entidad_id then id
            ' keeps each client's rows next to each other.
            Return Consultar(Of cliente_cliente_cat)(Conn, "SELECT * FROM cliente_cliente_cat WHERE entidad_id IN (@p0) ORDER BY entidad_id, id", Ids)
        End Function

        Public Shared Function FillListByCategoriaIds(Ids As List(Of Integer), Conn As MySqlConnection) As List(Of cliente_cliente_cat)
            ' The same query, keyed by category instead of client, so the rows come back grouped
            ' by client.
            Return Consultar(Of cliente_cliente_cat)(Conn, "SELECT * FROM cliente_cliente_cat WHERE cliente_categoria_id IN (@p0) ORDER BY entidad_id, id", Ids)
        End Function

    End Class

End Namespace
