Namespace Global.modEntities

    ''' <summary>A purchase or sale of foreign currency (table operacion_moneda) with an entity.</summary>
    Public Class operacion_moneda
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nro_operacion As Integer
        Public Property proceso_id As Integer
        Public Property proceso_anulado_id As Integer
        Public Property entidad_id As Integer
        Public Property moneda_id As Integer = 1
        Public Property fecha As Date

        Private _Entidad As entidad
        Public ReadOnly Property Entidad As entidad
            Get
                Return Referencia(_Entidad, "entidad", entidad_id)
            End Get
        End Property
    End Class

End Namespace
