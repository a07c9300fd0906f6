Namespace Global.modEntities

    ''' <summary>A plan of a card (table tarjeta_cobro): its number of instalments.</summary>
    Public Class tarjeta_cobro
        Inherits EntidadBase

        Public Property id As Integer
        Public Property tarjeta_id As Integer
        Public Property nombre As String = ""
        Public Property cuota As Integer = 1

        Private _Tarjeta As tarjeta
        Public Property Tarjeta As tarjeta
            Get
                Return Relacion(_Tarjeta, "tarjeta", tarjeta_id)
            End Get
            Set(value As tarjeta)
                _Tarjeta = value
            End Set
        End Property

    End Class

End Namespace
