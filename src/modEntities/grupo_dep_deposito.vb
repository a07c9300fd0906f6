Namespace Global.modEntities

    ''' <summary>A row of the table grupo_dep_deposito.</summary>
    Public Class grupo_dep_deposito
        Inherits EntidadBase

    End Class

End Namespace
