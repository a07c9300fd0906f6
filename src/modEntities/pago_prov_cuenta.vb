Namespace Global.modEntities

    ''' <summary>A supplier payment by transfer to the supplier's bank account (banco, cbu).</summary>
    Public Class pago_prov_cuenta
        Inherits EntidadBase

        Public Property id As Integer
        Public Property pago_prov_id As Integer
        Public Property banco As String = ""
        Public Property cbu As String = ""

        Public ReadOnly Property v_Descripcion As String
            Get
                Return String.Join(" ", {banco, cbu}.Where(Function(x) Not String.IsNullOrWhiteSpace(x)))
            End Get
        End Property

    End Class

End Namespace
