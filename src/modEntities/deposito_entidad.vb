Namespace Global.modEntities

    ''' <summary>A warehouse assigned to an entity (a user's mobile warehouse, table deposito_entidad).</summary>
    Public Class deposito_entidad
        Inherits EntidadBase

        Public Property id As Integer
        Public Property deposito_id As Integer
        Public Property entidad_id As Integer
        Public Property es_logico As Boolean

    End Class

End Namespace
