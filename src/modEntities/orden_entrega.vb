Namespace Global.modEntities

    ''' <summary>A row of the table orden_entrega.</summary>
    Public Class orden_entrega
        Inherits EntidadBase

    End Class

End Namespace
