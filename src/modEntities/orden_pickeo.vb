Namespace Global.modEntities

    ''' <summary>A row of the table orden_pickeo.</summary>
    Public Class orden_pickeo
        Inherits EntidadBase

    End Class

End Namespace
