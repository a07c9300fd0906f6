Namespace Global.modEntities

    ''' <summary>A row of the table chofer_zona.</summary>
    Public Class chofer_zona
        Inherits EntidadBase

    End Class

End Namespace
