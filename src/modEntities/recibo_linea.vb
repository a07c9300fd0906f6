Namespace Global.modEntities

    ''' <summary>A row of the table recibo_linea.</summary>
    Public Class recibo_linea
        Inherits EntidadBase

    End Class

End Namespace
