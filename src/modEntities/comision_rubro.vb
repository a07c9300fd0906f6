Namespace Global.modEntities

    ''' <summary>A rubro that a commission plan pays on (table comision_rubro).</summary>
    Public Class comision_rubro
        Inherits EntidadBase

        Public Property id As Integer
        Public Property comision_id As Integer
        Public Property rubro_id As Integer

        Private _Comision As comision
        Public ReadOnly Property Comision As comision
            Get
                ' Referencia gets the cache field along with the table name and comision_id; the
                ' property is read-only, so there is no setter to preload it.
                Return Referencia(_Comision, "comision", comision_id)
            End Get
        End Property

        Private _Rubro As rubro
        Public ReadOnly Property Rubro As rubro
            Get
                ' The same lookup for the rubro, with its own cache field.
                Return Referencia(_Rubro, "rubro", rubro_id)
            End Get
        End Property

    End Class

End Namespace
