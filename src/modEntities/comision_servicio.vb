Namespace Global.modEntities

    ''' <summary>A service that a commission plan pays on (table comision_servicio).</summary>
    Public Class comision_servicio
        Inherits EntidadBase

        Public Property id As Integer
        Public Property comision_id As Integer
        Public Property servicio_id As Integer

        Private _Comision As comision
        Public ReadOnly Property Comision As comision
            Get
                ' Referencia gets the cache field, the table name and comision_id; the property is
                ' read-only.
                Return Referencia(_Comision, "comision", comision_id)
            End Get
        End Property

        Private _Servicio As servicio
        Public ReadOnly Property Servicio As servicio
            Get
                ' The same lookup for the service, with its own cache field.
                Return Referencia(_Servicio, "servicio", servicio_id)
            End Get
        End Property

    End Class

End Namespace
