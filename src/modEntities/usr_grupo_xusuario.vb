Namespace Global.modEntities

    ''' <summary>A row of the table usr_grupo_xusuario: a user's membership of a permission group.</summary>
    Public Class usr_grupo_xusuario
        Inherits EntidadBase

        Public Property id As Integer
        Public Property usuario_id As Integer
        Public Property usr_grupo_id As Integer
        Public Property bl_baja As Boolean

        Private _usr_grupo As usr_grupo

        Public ReadOnly Property usr_grupo As usr_grupo
            Get
                If _usr_grupo Is Nothing Then _usr_grupo = Mapeo.PorId(Of usr_grupo)(ClsVariablesSesion.Instancia.getConn, "usr_grupo", usr_grupo_id)
                Return _usr_grupo
            End Get
        End Property

        Public ReadOnly Property grupo As usr_grupo
            Get
                Return usr_grupo
            End Get
        End Property

    End Class

    ''' <summary>A row of the table usr_grupo: a permission group.</summary>
    Public Class usr_grupo
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String
        Public Property puede_ser_revendedor As Boolean

        Private _usr_permiso_xgrupo As List(Of usr_permiso_xgrupo)

        Public ReadOnly Property usr_permiso_xgrupo As List(Of usr_permiso_xgrupo)
            Get
                If _usr_permiso_xgrupo Is Nothing Then
                    _usr_permiso_xgrupo = Mapeo.Consultar(Of usr_permiso_xgrupo)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM usr_permiso_xgrupo WHERE usr_grupo_id = @p0", id)
                End If
                Return _usr_permiso_xgrupo
            End Get
        End Property

    End Class

    ''' <summary>A row of the table usr_permiso_xgrupo: a permission granted to a group.</summary>
    Public Class usr_permiso_xgrupo
        Inherits EntidadBase

        Public Property id As Integer
        Public Property usr_grupo_id As Integer
        Public Property usr_permiso_id As Integer

        Private _usr_permiso As usr_permiso

        Public ReadOnly Property usr_permiso As usr_permiso
            Get
                If _usr_permiso Is Nothing Then _usr_permiso = Mapeo.PorId(Of usr_permiso)(ClsVariablesSesion.Instancia.getConn, "usr_permiso", usr_permiso_id)
                Return _usr_permiso
            End Get
        End Property

    End Class

    ''' <summary>A row of the table usr_permiso: a permission, named by its valor (such as "/reportes").</summary>
    Public Class usr_permiso
        Inherits EntidadBase

        Public Property id As Integer
        Public Property valor As String

    End Class

End Namespace
