Namespace Global.modEntities

    ''' <summary>A product and the quantity that a picking order gathers of it (table orden_pickeo_linea).</summary>
    Public Class orden_pickeo_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property orden_pickeo_id As Integer
        Public Property producto_id As Integer
        Public Property cantidad_pickear As Decimal

        Private _Producto As producto
        Public ReadOnly Property Producto As producto
            Get
                Return Referencia(_Producto, "producto", producto_id)
            End Get
        End Property

    End Class

End Namespace
