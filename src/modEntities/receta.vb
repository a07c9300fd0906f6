Namespace Global.modEntities

    ''' <summary>The recipe of a manufactured product (table receta): the products it is made of.</summary>
    Public Class receta
        Inherits EntidadBase

        Public Property id As Integer
        Public Property producto_id As Integer

        Private _lstRecetaProducto As List(Of receta_producto)
        Public Property lstRecetaProducto As List(Of receta_producto)
            Get
                Return Hijos(_lstRecetaProducto, "receta_producto", "receta_id", id)
            End Get
            Set(value As List(Of receta_producto))
                _lstRecetaProducto = value
            End Set
        End Property

    End Class

End Namespace
