Namespace Global.modEntities

    ''' <summary>A row of the table control_deposito.</summary>
    Public Class control_deposito
        Inherits EntidadBase

    End Class

End Namespace
