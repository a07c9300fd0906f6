Namespace Global.modEntities

    ''' <summary>A row of the table promocion.</summary>
    Public Class promocion
        Inherits EntidadBase

    End Class

End Namespace
