Namespace Global.modEntities

    ''' <summary>A row of the table grupo_dep.</summary>
    Public Class grupo_dep
        Inherits EntidadBase

    End Class

End Namespace
