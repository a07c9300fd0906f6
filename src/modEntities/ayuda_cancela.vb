Namespace Global.modEntities

    ''' <summary>An earlier aid (ayuda_cancelada_id) that an aid cancels, for importe.</summary>
    Public Class ayuda_cancela
        Inherits EntidadBase

        Public Property id As Integer
        Public Property ayuda_economica_id As Integer
        Public Property ayuda_cancelada_id As Integer
        Public Property importe As Decimal

    End Class

End Namespace
