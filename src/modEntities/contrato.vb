Namespace Global.modEntities

    ''' <summary>A row of the table contrato.</summary>
    Public Class contrato
        Inherits EntidadBase

    End Class

End Namespace
