Namespace Global.modEntities

    ''' <summary>A row of the table rubro.</summary>
    Public Class rubro
        Inherits EntidadBase

    End Class

End Namespace
