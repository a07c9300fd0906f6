Namespace Global.modEntities

    ''' <summary>A row of the table orden_pickeo_entrega.</summary>
    Public Class orden_pickeo_entrega
        Inherits EntidadBase

    End Class

End Namespace
