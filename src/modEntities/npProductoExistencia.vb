Namespace Global.modEntities

    ''' <summary>The stock of a product from either source, lots (producto_stk) or quantities (producto_cantidad).</summary>
    Public Class npProductoExistencia

        Public Property producto_id As Integer
        Public Property cantidad As Decimal

        Public Sub New(ByVal ps As producto_stk, ByVal cantidad As Decimal)
            producto_id = ps.producto_id
            Me.cantidad = cantidad
        End Sub

        Public Sub New(ByVal pc As producto_cantidad)
            producto_id = pc.producto_id
            cantidad = pc.cantidad
        End Sub

    End Class

End Namespace
