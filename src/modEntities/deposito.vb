Namespace Global.modEntities

    ''' <summary>A row of the table deposito.</summary>
    Public Class deposito
        Inherits EntidadBase

    End Class

End Namespace
