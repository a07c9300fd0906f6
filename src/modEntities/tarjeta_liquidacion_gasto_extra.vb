Namespace Global.modEntities

    ''' <summary>A further charge of a card settlement: an amount of an expense type or of a tax (impuesto_id).</summary>
    Public Class tarjeta_liquidacion_gasto_extra
        Inherits EntidadBase

        Public Property id As Integer
        Public Property tarjeta_liquidacion_id As Integer
        Public Property gasto_tipo_id As Integer
        Public Property impuesto_id As Integer
        Public Property importe As Decimal

        Private _Gasto_tipo As gasto_tipo
        Public ReadOnly Property Gasto_tipo As gasto_tipo
            Get
                Return Referencia(_Gasto_tipo, "gasto_tipo", gasto_tipo_id)
            End Get
        End Property

        Private _Impuesto As impuesto
        Public ReadOnly Property Impuesto As impuesto
            Get
                Return Referencia(_Impuesto, "impuesto", impuesto_id)
            End Get
        End Property

    End Class

End Namespace
