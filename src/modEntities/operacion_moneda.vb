Namespace Global.modEntities

    ''' <summary>A row of the table operacion_moneda.</summary>
    Public Class operacion_moneda
        Inherits EntidadBase

    End Class

End Namespace
