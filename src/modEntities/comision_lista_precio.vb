Namespace Global.modEntities

    ''' <summary>A price list that a commission plan is limited to (table comision_lista_precio).</summary>
    Public Class comision_lista_precio
        Inherits EntidadBase

        Public Property id As Integer
        Public Property comision_id As Integer
        Public Property lista_precio_id As Integer

    End Class

End Namespace
