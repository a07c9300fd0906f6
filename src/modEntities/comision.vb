Namespace Global.modEntities

    ''' <summary>A commission plan (table comision): a percentage or a fixed amount, for the rubros, services and price lists of its child rows.</summary>
    Public Class comision
        Inherits EntidadBase

        Public Property id As Integer
        Public Property descripcion As String = ""
        Public Property porcentaje As Decimal
        Public Property fijo As Decimal

        Private _lstComisionRubro As List(Of comision_rubro)
        Public ReadOnly Property lstComisionRubro As List(Of comision_rubro)
            Get
                ' Hijos is given the cache field, the child table, its key column and this plan's
                ' id. The rows are the comision_rubro rows linked by comision_id.
                Return Hijos(_lstComisionRubro, "comision_rubro", "comision_id", id)
            End Get
        End Property

        Private _lstComisionServicio As List(Of comision_servicio)
        Public ReadOnly Property lstComisionServicio As List(Of comision_servicio)
            Get
                ' Same pattern as lstComisionRubro, for the services table, keyed by comision_id.
                Return Hijos(_lstComisionServicio, "comision_servicio", "comision_id", id)
            End Get
        End Property

        Private _lstComisionListaPrecio As List(Of comision_lista_precio)
        Public ReadOnly Property lstComisionListaPrecio As List(Of comision_lista_precio)
            Get
                ' Same pattern again, for the price-list table; all three lists use this plan's id
                ' as the key.
                Return Hijos(_lstComisionListaPrecio, "comision_lista_precio", "comision_id", id)
            End Get
        End Property

    End Class

End Namespace
