Namespace Global.modEntities

    ''' <summary>A delivery zone that a driver covers (table chofer_zona).</summary>
    Public Class chofer_zona
        Inherits EntidadBase

        Public Property id As Integer
        Public Property chofer_id As Integer
        Public Property zona_id As Integer

    End Class

End Namespace
