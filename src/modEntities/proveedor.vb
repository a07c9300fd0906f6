Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A row of the table proveedor: the supplier data of an entity.</summary>
    Public Class proveedor
        Inherits EntidadBase

        Public Property id As Integer
        Public Property entidad_id As Integer
        Public Property legajo As String = ""
        Public Property razon_social As String = ""
        Public Property fnombre As String = ""
        Public Property condicioniva As String = ""
        Public Property condimpgan As String = ""
        Public Property direccion_empresa As String = ""

        Public Property Entidad As entidad
            Get
                ' Loads the entity on first read through PorId on the session connection; when no
                ' row is found a new empty entidad is kept, so the getter does not return Nothing
                ' and later reads do not query again.
                If _Entidad Is Nothing Then _Entidad = If(PorId(Of entidad)(ClsVariablesSesion.Instancia.getConn, "entidad", entidad_id), New entidad)
                Return _Entidad
            End Get
            Set(value As entidad)
                _Entidad = value
            End Set
        End Property
        Private _Entidad As entidad

        Public Property lst_ProveedorProveedorCategoria As List(Of proveedor_proveedor_categoria)
            Get
                ' Fetches the supplier's category links on first read by passing its own id as a
                ' one-element list; the result stays cached until the setter replaces it, and
                ' setting Nothing makes the next read query again.
                If _lst_ProveedorProveedorCategoria Is Nothing Then _lst_ProveedorProveedorCategoria = proveedor_proveedor_categoria.FillListByProveedorIds(New List(Of Integer) From {id}, ClsVariablesSesion.Instancia.getConn)
                Return _lst_ProveedorProveedorCategoria
            End Get
            Set(value As List(Of proveedor_proveedor_categoria))
                _lst_ProveedorProveedorCategoria = value
            End Set
        End Property
        Private _lst_ProveedorProveedorCategoria As List(Of proveedor_proveedor_categoria)

        Public ReadOnly Property vProvincia As String
            Get
                ' Goes through Entidad, so the first read may trigger the entity load.
                Return Entidad.vProvincia
            End Get
        End Property

        Public ReadOnly Property vIva As String
            Get
                Return condicioniva
            End Get
        End Property

        ''' <summary>The company address when set, else the entity's.</summary>
        Public ReadOnly Property v_domicilio As String
            Get
                ' Example: direccion_empresa "   " counts as blank, so the entity's domicilio is
                ' returned instead.
                Return If(String.IsNullOrWhiteSpace(direccion_empresa), Entidad.domicilio, direccion_empresa)
            End Get
        End Property

        ''' <summary>The business name when set, else the entity's name.</summary>
        Public ReadOnly Property v_ProveedorAyN As String
            Get
                ' Like v_domicilio: a razon_social that is empty or only spaces falls back to the
                ' entity's AyN.
                Return If(String.IsNullOrWhiteSpace(razon_social), Entidad.AyN, razon_social)
            End Get
        End Property

        ''' <summary>The withholdings assigned to the supplier (table proveedor_retencion).</summary>
        Public Function RetencionesAsignadas() As List(Of retencion)
            ' Queries on every call, with no caching; the join keeps only withholdings linked to
            ' this supplier's id in proveedor_retencion.
            Return Consultar(Of retencion)(ClsVariablesSesion.Instancia.getConn, "SELECT r.* FROM retencion r JOIN proveedor_retencion pr ON pr.retencion_id = r.id WHERE pr.proveedor_id = @p0", id)
        End Function

        ''' <summary>Loads the supplier Id into this object.</summary>
        Public Sub FillByproveedor(Id As Integer, Conn As MySqlConnection)
            ' The row is read into a table rather than a list so Cargar can fill this same
            ' instance.
            Dim Dt = Tabla(Conn, "SELECT * FROM proveedor WHERE id = @p0", Id)
            ' When no supplier has that id, the object is left unchanged.
            If Dt.Rows.Count > 0 Then Cargar(Dt.Rows(0), Me)
        End Sub

        Public Shared Function FillListByIDS(Ids As List(Of Integer), Conn As MySqlConnection) As List(Of proveedor)
            Return Consultar(Of proveedor)(Conn, "SELECT * FROM proveedor WHERE id IN (@p0)", Ids)
        End Function

        Public Shared Function FillListByEntidadIDS(Ids As List(Of Integer), Conn As MySqlConnection) As List(Of proveedor)
            Return Consultar(Of proveedor)(Conn, "SELECT * FROM proveedor WHERE entidad_id IN (@p0)", Ids)
        End Function

        ''' <summary>
        ''' The suppliers by business name, only those of Ids and of the categories CategoriaIds
        ''' when given, and only those whose entity is not dropped (baja) when SoloActivos.
        ''' </summary>
        Public Shared Function FillListConRestricciones(Conn As MySqlConnection, Optional Ids As List(Of Integer) = Nothing, Optional CategoriaIds As List(Of Integer) = Nothing, Optional SoloActivos As Boolean = True) As List(Of proveedor)
            ' "WHERE 1 = 1" lets each optional condition below be appended with a leading AND.
            Dim Sql = "SELECT p.* FROM proveedor p JOIN entidad e ON e.id = p.entidad_id WHERE 1 = 1"
            If Ids IsNot Nothing Then Sql &= " AND p.id IN (@p0)"
            ' EXISTS keeps a supplier once even when it sits in several of the requested
            ' categories.
            If CategoriaIds IsNot Nothing Then Sql &= " AND EXISTS (SELECT 1 FROM proveedor_proveedor_categoria ppc WHERE ppc.proveedor_id = p.id AND ppc.proveedor_categoria_id IN (@p1))"
            ' Filters on the entity's baja, not on any column of proveedor.
            If SoloActivos Then Sql &= " AND e.baja = 0"
            ' Both lists are always passed so @p0 and @p1 keep their positions; a Nothing filter
            ' becomes an empty list the SQL never uses. Example: Ids Nothing and CategoriaIds {3}
            ' build SQL with only @p1, bound to {3}.
            Return Consultar(Of proveedor)(Conn, Sql & " ORDER BY p.razon_social", If(Ids, New List(Of Integer)), If(CategoriaIds, New List(Of Integer)))
        End Function

    End Class

End Namespace
