Namespace Global.modEntities

    ''' <summary>One ingredient of a recipe (table receta_producto): a product and its quantity.</summary>
    Public Class receta_producto
        Inherits EntidadBase

        Public Property id As Integer
        Public Property receta_id As Integer
        Public Property producto_id As Integer
        Public Property cantidad As Decimal

        Private _Producto As producto
        Public Property Producto As producto
            Get
                ' The getter hands the backing field and producto_id to Referencia; a product
                ' assigned through the setter is stored in that field, so the ingredient can carry
                ' one that is already loaded.
                Return Referencia(_Producto, "producto", producto_id)
            End Get
            Set(value As producto)
                _Producto = value
            End Set
        End Property

    End Class

End Namespace
