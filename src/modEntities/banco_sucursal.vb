Namespace Global.modEntities

    ''' <summary>A bank branch; its id is the id of its entity.</summary>
    Public Class banco_sucursal
        Inherits EntidadBase

        Public Property id As Integer
        Public Property banco_id As Integer
        Public Property nombre As String = ""

        Private _Entidad As entidad
        Public Property Entidad As entidad
            Get
                Return Referencia(_Entidad, "entidad", id)
            End Get
            Set(value As entidad)
                _Entidad = value
            End Set
        End Property

    End Class

End Namespace
