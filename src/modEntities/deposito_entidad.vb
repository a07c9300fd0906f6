Namespace Global.modEntities

    ''' <summary>A row of the table deposito_entidad.</summary>
    Public Class deposito_entidad
        Inherits EntidadBase

    End Class

End Namespace
