Namespace Global.modEntities

    ''' <summary>A row of the table orden_extraordinaria.</summary>
    Public Class orden_extraordinaria
        Inherits EntidadBase

    End Class

End Namespace
