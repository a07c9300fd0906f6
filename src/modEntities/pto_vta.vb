Namespace Global.modEntities

    ''' <summary>A row of the table pto_vta.</summary>
    Public Class pto_vta
        Inherits EntidadBase

    End Class

End Namespace
