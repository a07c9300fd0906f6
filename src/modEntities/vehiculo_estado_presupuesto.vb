Namespace Global.modEntities

    ''' <summary>A vehicle's check recorded with a quote (table vehiculo_estado_presupuesto).</summary>
    Public Class vehiculo_estado_presupuesto
        Inherits EntidadBase

        ''' <summary>
        ''' Returns what the base class's Referencia gives for the cached field, the table name
        ''' vehiculo_estado and vehiculo_estado_id. There is no setter, unlike
        ''' vehiculo_estado.Vehiculo, so callers cannot preset the referenced check.
        ''' </summary>
        Public Property id As Integer
        Public Property vehiculo_estado_id As Integer
        Public Property presupuesto_id As Integer

        Private _Vehiculo_estado As vehiculo_estado
        Public ReadOnly Property Vehiculo_estado As vehiculo_estado
            Get
                Return Referencia(_Vehiculo_estado, "vehiculo_estado", vehiculo_estado_id)
            End Get
        End Property

    End Class

End Namespace
