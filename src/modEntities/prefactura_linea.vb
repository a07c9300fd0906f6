Namespace Global.modEntities

    ''' <summary>A row of the table prefactura_linea.</summary>
    Public Class prefactura_linea
        Inherits EntidadBase

    End Class

End Namespace
