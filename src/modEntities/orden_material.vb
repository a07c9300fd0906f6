Namespace Global.modEntities

    ''' <summary>A row of the table orden_material.</summary>
    Public Class orden_material
        Inherits EntidadBase

    End Class

End Namespace
