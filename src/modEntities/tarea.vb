Namespace Global.modEntities

    ''' <summary>A row of the table tarea.</summary>
    Public Class tarea
        Inherits EntidadBase

    End Class

End Namespace
