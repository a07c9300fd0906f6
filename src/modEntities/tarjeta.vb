Namespace Global.modEntities

    ''' <summary>A row of the table tarjeta.</summary>
    Public Class tarjeta
        Inherits EntidadBase

    End Class

End Namespace
