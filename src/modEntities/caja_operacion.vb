Namespace Global.modEntities

    ''' <summary>A row of the table caja_operacion.</summary>
    Public Class caja_operacion
        Inherits EntidadBase

        Public Property id As Integer

    End Class

End Namespace
