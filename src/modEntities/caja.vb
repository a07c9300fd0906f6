Namespace Global.modEntities

    ''' <summary>A row of the table caja.</summary>
    Public Class caja
        Inherits EntidadBase

    End Class

End Namespace
