Namespace Global.modEntities

    ''' <summary>A row of the table moneda.</summary>
    Public Class moneda
        Inherits EntidadBase

    End Class

End Namespace
