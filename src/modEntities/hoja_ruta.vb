Namespace Global.modEntities

    ''' <summary>A row of the table hoja_ruta.</summary>
    Public Class hoja_ruta
        Inherits EntidadBase

    End Class

End Namespace
