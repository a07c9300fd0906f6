Namespace Global.modEntities

    ''' <summary>A row of the table usuario.</summary>
    Public Class usuario
        Inherits EntidadBase

    End Class

End Namespace
