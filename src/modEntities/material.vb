Namespace Global.modEntities

    ''' <summary>A material (table material): its unit cost in a currency.</summary>
    Public Class material
        Inherits EntidadBase

        Public Property id As Integer
        Public Property descripcion As String = ""
        Public Property costo As Decimal
        Public Property moneda_id As Integer

        Private _Moneda As moneda
        Public Property Moneda As moneda
            Get
                ' Goes through Referencia with the backing field, the table "moneda" and
                ' moneda_id. The setter stores the given currency directly.
                Return Referencia(_Moneda, "moneda", moneda_id)
            End Get
            Set(value As moneda)
                _Moneda = value
            End Set
        End Property

    End Class

End Namespace
