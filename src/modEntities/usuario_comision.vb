Namespace Global.modEntities

    ''' <summary>A row of the table usuario_comision.</summary>
    Public Class usuario_comision
        Inherits EntidadBase

    End Class

End Namespace
