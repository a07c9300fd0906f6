Namespace Global.modEntities

    ''' <summary>A point of sale as the commission listing names it: the row of pto_vta, with the product its sales commission on.</summary>
    Public Class punto_venta
        Inherits pto_vta

        Public Property producto_comision_id As Integer

        ''' <summary>Its number as the documents print it (0001).</summary>
        Public ReadOnly Property v_punto_venta As String
            Get
                Return nro.ToString("0000")
            End Get
        End Property

        Public Overrides Function ToString() As String
            Return v_punto_venta
        End Function

        Public Shared Operator &(ByVal Valor As punto_venta, ByVal Texto As String) As String
            Return If(Valor Is Nothing, "", Valor.v_punto_venta) & Texto
        End Operator

        Public Shared Function GetAll() As List(Of punto_venta)
            Return Todos(Of punto_venta)("pto_vta")
        End Function

    End Class

End Namespace
