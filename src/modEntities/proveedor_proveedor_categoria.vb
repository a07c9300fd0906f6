Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A row of the table proveedor_proveedor_categoria: a supplier in a category.</summary>
    Public Class proveedor_proveedor_categoria
        Inherits EntidadBase

        Public Property id As Integer
        Public Property proveedor_id As Integer
        Public Property proveedor_categoria_id As Integer

        Public Property principal As Boolean

        Public Property Proveedor As proveedor
            Get
                ' Loaded once on first read by proveedor_id from the session connection; a missing
                ' supplier yields a new empty proveedor instead of Nothing.
                If _Proveedor Is Nothing Then _Proveedor = If(PorId(Of proveedor)(ClsVariablesSesion.Instancia.getConn, "proveedor", proveedor_id), New proveedor)
                Return _Proveedor
            End Get
            Set(value As proveedor)
                _Proveedor = value
            End Set
        End Property
        Private _Proveedor As proveedor

        Public Property Proveedor_categoria As proveedor_categoria
            Get
                ' Same lazy pattern for the category: a missing row yields a new empty
                ' proveedor_categoria, which callers can read without a null check.
                If _Proveedor_categoria Is Nothing Then _Proveedor_categoria = If(PorId(Of proveedor_categoria)(ClsVariablesSesion.Instancia.getConn, "proveedor_categoria", proveedor_categoria_id), New proveedor_categoria)
                Return _Proveedor_categoria
            End Get
            Set(value As proveedor_categoria)
                _Proveedor_categoria = value
            End Set
        End Property
        Private _Proveedor_categoria As proveedor_categoria

        Public Shared Function FillListByProveedorIds(Ids As List(Of Integer), Conn As MySqlConnection) As List(Of proveedor_proveedor_categoria)
            ' Sorting by proveedor_id then id keeps each supplier's links together in id order;
            ' proveedor.lst_ProveedorProveedorCategoria calls this with a single id.
            Return Consultar(Of proveedor_proveedor_categoria)(Conn, "SELECT * FROM proveedor_proveedor_categoria WHERE proveedor_id IN (@p0) ORDER BY proveedor_id, id", Ids)
        End Function

    End Class

End Namespace
