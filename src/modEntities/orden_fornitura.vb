Namespace Global.modEntities

    ''' <summary>A spare part of the catalogue used in a work order (table orden_fornitura).</summary>
    Public Class orden_fornitura
        Inherits EntidadBase

        Public Property id As Integer
        Public Property orden_id As Integer
        Public Property fornitura_id As Integer
        Public Property cantidad As Decimal
        Public Property precio As Decimal

        Private _Fornitura As producto
        ''' <summary>
        ''' The part is a producto row, found through fornitura_id; the setter lets a caller supply
        ''' it already loaded.
        ''' </summary>
        Public Property Fornitura As producto
            Get
                Return Referencia(_Fornitura, "producto", fornitura_id)
            End Get
            Set(value As producto)
                _Fornitura = value
            End Set
        End Property

        Public ReadOnly Property v_ProdDescripcion As String
            Get
                Return Fornitura.descripcion
            End Get
        End Property

        Public ReadOnly Property vSubTotal As Decimal
            Get
                ' precio is per unit and the product is not rounded: 3 × 12.50 gives 37.50, which
                ' orden.v_precioTotal sums with the other charges.
                Return precio * cantidad
            End Get
        End Property

    End Class

End Namespace
