Namespace Global.modEntities

    ''' <summary>A kind of price component (table tipo_producto_calculo): COSTO BRUTO, IVA, OTRO, UTILIDAD, ...</summary>
    Public Class tipo_producto_calculo
        Inherits EntidadBase

        Public Property id As Integer
        Public Property tipo As String = ""
        Public Property define_precio As Boolean
        Public Property formacalculo As String = ""

        Public ReadOnly Property vDefinePrecio As Boolean
            Get
                Return define_precio
            End Get
        End Property

    End Class

End Namespace
