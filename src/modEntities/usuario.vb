Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A row of the table usuario: a person of the table entidad (same id) who logs in to the ERP.
    ''' </summary>
    Public Class usuario
        Inherits modEntities.entidad

        ''' <summary>
        ''' The LEFT JOIN keeps users with no entidad row, whose entity columns then come back
        ''' empty; GetAll and FillListByUsuarioIds append their ORDER BY or WHERE to this text.
        ''' </summary>
        Friend Const CONSULTA As String = "SELECT u.*, e.* FROM usuario u LEFT JOIN entidad e ON e.id = u.entidad_id"

        Public Property entidad_id As Integer
        ''' <summary>
        ''' Shadows hides any member named usuario inherited from entidad, so code that sees the
        ''' object as an entidad does not reach this login name.
        ''' </summary>
        Public Shadows Property usuario As String
        Public Property activo As Boolean
        Public Property superusuario As Boolean
        Public Property acceso As Integer
        Public Property punto_venta_id As Integer
        Public Property adicional As String

        Public Shared Function GetById(ByVal id As Integer) As usuario
            ' Reads by id from the table usuario through Mapeo.PorId, not through CONSULTA.
            Return Mapeo.PorId(Of usuario)(ClsVariablesSesion.Instancia.getConn, "usuario", id)
        End Function

        Public Shared Function GetAll() As List(Of usuario)
            Return Mapeo.Consultar(Of usuario)(ClsVariablesSesion.Instancia.getConn, CONSULTA & " ORDER BY u.id")
        End Function

        Public Shared Function FillListByUsuarioIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of usuario)
            ' One query for all the Ids, bound to @p0; with no ORDER BY the rows come in the
            ' database's order.
            Return Mapeo.Consultar(Of usuario)(Conn, CONSULTA & " WHERE u.id IN (@p0)", Ids)
        End Function

        Private _vRoles As String

        ''' <summary>The names of the user's roles, separated by commas.</summary>
        Public ReadOnly Property vRoles As String
            Get
                If _vRoles Is Nothing Then
                    ' GROUP_CONCAT joins the role names with commas by default in MySQL, as in
                    ' "Admin,Ventas"; a Nothing result becomes "", and the text is kept in _vRoles
                    ' so later reads skip the query.
                    _vRoles = If(Mapeo.Escalar(ClsVariablesSesion.Instancia.getConn,
                        "SELECT GROUP_CONCAT(r.nombre) FROM usuario_rol ur JOIN rol r ON r.id = ur.rol_id WHERE ur.usuario_id = @p0", id), "").ToString
                End If
                Return _vRoles
            End Get
        End Property

        Private _lst_UsuarioRol As List(Of usuario_rol)

        Public ReadOnly Property lst_UsuarioRol As List(Of usuario_rol)
            Get
                If _lst_UsuarioRol Is Nothing Then
                    ' Queried on first read, with no ORDER BY, and kept while the field is not
                    ' Nothing.
                    _lst_UsuarioRol = Mapeo.Consultar(Of usuario_rol)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM usuario_rol WHERE usuario_id = @p0", id)
                End If
                Return _lst_UsuarioRol
            End Get
        End Property

        Private _usr_grupo_xusuario As List(Of usr_grupo_xusuario)

        ''' <summary>The permission groups of the user.</summary>
        Public ReadOnly Property usr_grupo_xusuario As List(Of usr_grupo_xusuario)
            Get
                If _usr_grupo_xusuario Is Nothing Then
                    ' Every membership row of the user, including those with bl_baja set, since
                    ' the query does not filter on it; UsuarioGrupo returns this same list.
                    _usr_grupo_xusuario = Mapeo.Consultar(Of usr_grupo_xusuario)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM usr_grupo_xusuario WHERE usuario_id = @p0", id)
                End If
                Return _usr_grupo_xusuario
            End Get
        End Property

        ''' <summary>The client categories the user works with: all of them.</summary>
        Public ReadOnly Property vLstClienteCategoria As List(Of cliente_categoria)
            Get
                ' The same list from ClsEnumerados.Instancia for every user, whatever the user's
                ' id.
                Return ClsEnumerados.Instancia.lstClienteCategoria
            End Get
        End Property

        ''' <summary>The user's own row of entidad: the user itself.</summary>
        Public ReadOnly Property Entidad As modEntities.entidad
            Get
                ' usuario inherits entidad, so the entity is this very object.
                Return Me
            End Get
        End Property

        Public ReadOnly Property v_ApeyNom As String
            Get
                Return ApeyNom
            End Get
        End Property

        ''' <summary>The user's number, as the key nro_usuario of adicional (a JSON object) holds it.</summary>
        Public ReadOnly Property vNroUsuarioAdic As String
            Get
                ' A blank or whitespace adicional gives "" without parsing.
                If String.IsNullOrWhiteSpace(adicional) Then Return ""
                ' Otherwise the text must parse as a JSON object or JObject.Parse throws; a
                ' missing key yields Nothing and so "", while {"nro_usuario":"15"} gives "15".
                Return If(Newtonsoft.Json.Linq.JObject.Parse(adicional).Value(Of String)("nro_usuario"), "")
            End Get
        End Property

        ''' <summary>The user's memberships of the permission groups.</summary>
        Public ReadOnly Property UsuarioGrupo As List(Of usr_grupo_xusuario)
            Get
                Return usr_grupo_xusuario
            End Get
        End Property

        Private _lst_UsuarioSucursal As List(Of usuario_sucursal)

        Public ReadOnly Property lst_UsuarioSucursal As List(Of usuario_sucursal)
            Get
                ' The user's branches, matched by usuario_id against this id.
                Return Hijos(_lst_UsuarioSucursal, "usuario_sucursal", "usuario_id", id)
            End Get
        End Property

        Private _lst_UsuarioComision As List(Of usuario_comision)

        Public ReadOnly Property lst_UsuarioComision As List(Of usuario_comision)
            Get
                Return Hijos(_lst_UsuarioComision, "usuario_comision", "usuario_id", id)
            End Get
        End Property

        Private _lstDepositoEntidad As List(Of deposito_entidad)

        ''' <summary>The deposits of the user's entity (such as the van a seller drives).</summary>
        Public ReadOnly Property lstDepositoEntidad As List(Of deposito_entidad)
            Get
                ' Keyed by entidad_id rather than id, unlike the other child lists of this class.
                Return Hijos(_lstDepositoEntidad, "deposito_entidad", "entidad_id", entidad_id)
            End Get
        End Property

    End Class

End Namespace
