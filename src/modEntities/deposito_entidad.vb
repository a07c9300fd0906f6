Namespace Global.modEntities

    ''' <summary>A warehouse assigned to an entity (a user's mobile warehouse, table deposito_entidad).</summary>
    Public Class deposito_entidad
        Inherits EntidadBase

        ''' <summary>
        ''' Links a deposit to an entity with two flags and resolves both ends from their ids. Each
        ''' setter fills the backing field that its getter passes to Referencia, so a caller can
        ''' hand in an object it has already loaded.
        ''' </summary>
        Public Property id As Integer
        Public Property deposito_id As Integer
        Public Property entidad_id As Integer
        Public Property es_logico As Boolean
        Public Property es_propietario As Boolean

        Private _Entidad As entidad
        Public Property Entidad As entidad
            Get
                Return Referencia(_Entidad, "entidad", entidad_id)
            End Get
            Set(value As entidad)
                _Entidad = value
            End Set
        End Property

        Private _Deposito As deposito
        Public Property Deposito As deposito
            Get
                Return Referencia(_Deposito, "deposito", deposito_id)
            End Get
            Set(value As deposito)
                _Deposito = value
            End Set
        End Property

    End Class

End Namespace
