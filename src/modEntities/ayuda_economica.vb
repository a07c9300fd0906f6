Namespace Global.modEntities

    ''' <summary>A row of the table ayuda_economica.</summary>
    Public Class ayuda_economica
        Inherits EntidadBase

    End Class

End Namespace
