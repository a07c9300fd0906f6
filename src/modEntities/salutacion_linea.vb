Namespace Global.modEntities

    ''' <summary>A row of the table salutacion_linea.</summary>
    Public Class salutacion_linea
        Inherits EntidadBase

    End Class

End Namespace
