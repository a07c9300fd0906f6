Namespace Global.modEntities

    ''' <summary>A line of a currency exchange operation: an amount of a currency.</summary>
    Public Class operacion_moneda_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property operacion_moneda_id As Integer
        ''' <summary>
        ''' Defaults to 1, the currency that operacion_moneda treats as pesos.
        ''' </summary>
        Public Property moneda_id As Integer = 1
        Public Property importe As Decimal
        ''' <summary>
        ''' Defaults to 1, so a line starts at a one-to-one rate.
        ''' </summary>
        Public Property cotizacion As Decimal = 1

        Private _Operacion_moneda As operacion_moneda
        ''' <summary>
        ''' The setter lets the parent operation inject itself when it loads its lines, so the
        ''' getter passes a filled field to Referencia.
        ''' </summary>
        Public Property Operacion_moneda As operacion_moneda
            Get
                Return Referencia(_Operacion_moneda, "operacion_moneda", operacion_moneda_id)
            End Get
            Set(value As operacion_moneda)
                _Operacion_moneda = value
            End Set
        End Property

    End Class

End Namespace
