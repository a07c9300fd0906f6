Namespace Global.modEntities

    ''' <summary>A row of the table prefactura.</summary>
    Public Class prefactura
        Inherits EntidadBase

    End Class

End Namespace
