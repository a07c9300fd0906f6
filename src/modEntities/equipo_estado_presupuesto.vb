Namespace Global.modEntities

    ''' <summary>An equipment's state recorded with a quote (table equipo_estado_presupuesto).</summary>
    Public Class equipo_estado_presupuesto
        Inherits EntidadBase

        ''' <summary>
        ''' Joins an equipment state to a quote by their ids. Equipo_estado resolves
        ''' equipo_estado_id by passing Referencia the backing field.
        ''' </summary>
        Public Property id As Integer
        Public Property equipo_estado_id As Integer
        Public Property presupuesto_id As Integer

        Private _Equipo_estado As equipo_estado
        Public ReadOnly Property Equipo_estado As equipo_estado
            Get
                Return Referencia(_Equipo_estado, "equipo_estado", equipo_estado_id)
            End Get
        End Property

    End Class

End Namespace
