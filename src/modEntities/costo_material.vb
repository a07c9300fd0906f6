Namespace Global.modEntities

    ''' <summary>A row of the table costo_material.</summary>
    Public Class costo_material
        Inherits EntidadBase

    End Class

End Namespace
