Namespace Global.modEntities

    ''' <summary>A row of the table usuario_rol: a role (table rol) held by a user.</summary>
    Public Class usuario_rol
        Inherits EntidadBase

        Public Property id As Integer
        Public Property usuario_id As Integer
        Public Property rol_id As Integer

    End Class

End Namespace
