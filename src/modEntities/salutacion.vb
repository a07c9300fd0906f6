Namespace Global.modEntities

    ''' <summary>A row of the table salutacion.</summary>
    Public Class salutacion
        Inherits EntidadBase

    End Class

End Namespace
