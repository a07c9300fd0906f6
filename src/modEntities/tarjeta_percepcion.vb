Namespace Global.modEntities

    ''' <summary>A row of the table tarjeta_percepcion.</summary>
    Public Class tarjeta_percepcion
        Inherits EntidadBase

    End Class

End Namespace
