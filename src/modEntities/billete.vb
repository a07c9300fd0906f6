Namespace Global.modEntities

    ''' <summary>A banknote of a currency: its denomination and serial number.</summary>
    Public Class billete
        Inherits EntidadBase

        Public Property id As Integer
        ''' <summary>
        ''' Starts at 1, so a new banknote resolves Moneda through that id before any currency is
        ''' assigned.
        ''' </summary>
        Public Property moneda_id As Integer = 1
        Public Property denominacion As Decimal
        Public Property nro_serie As String = ""
        Public Property nro_cupon As Integer

        Private _Moneda As moneda
        Public ReadOnly Property Moneda As moneda
            Get
                Return Referencia(_Moneda, "moneda", moneda_id)
            End Get
        End Property

        ''' <summary>
        ''' Name of the banknote's own currency, whereas the v_monedaBase properties below go
        ''' through v_Base_o_Moneda.
        ''' </summary>
        Public ReadOnly Property v_monedaNombre As String
            Get
                Return Moneda.nombre
            End Get
        End Property

        ''' <summary>The denomination in pesos.</summary>
        Public ReadOnly Property Monto As Decimal
            Get
                ' The conversion of denominacion is left entirely to Moneda.Cotizar; nothing is
                ' computed here.
                Return Moneda.Cotizar(denominacion)
            End Get
        End Property

        Public ReadOnly Property v_BaseOmonedaId As Integer
            Get
                ' This property, v_monedaBaseNombre and v_monedaBaseSimbolo each call
                ' v_Base_o_Moneda on Moneda afresh and take its id, nombre and simbolo
                ' respectively.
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
