Namespace Global.modEntities

    ''' <summary>A banknote (table billete): its currency, face value and serial number.</summary>
    Public Class billete
        Inherits EntidadBase

        Public Property id As Integer
        Public Property moneda_id As Integer = 1
        Public Property denominacion As Decimal
        Public Property nro_serie As String = ""

        Private _Moneda As moneda
        Public ReadOnly Property Moneda As moneda
            Get
                Return Referencia(_Moneda, "moneda", moneda_id)
            End Get
        End Property

        Public ReadOnly Property v_BaseOmonedaId As Integer
            Get
                Return Moneda.v_Base_o_Moneda.id
            End Get
        End Property

        Public ReadOnly Property v_monedaBaseNombre As String
            Get
                Return Moneda.v_Base_o_Moneda.nombre
            End Get
        End Property

        Public ReadOnly Property v_monedaBaseSimbolo As String
            Get
                Return Moneda.v_Base_o_Moneda.simbolo
            End Get
        End Property
    End Class

End Namespace
