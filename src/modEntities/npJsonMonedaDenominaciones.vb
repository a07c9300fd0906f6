Namespace Global.modEntities

    ''' <summary>The JSON of a currency's denominations (bills and coins); ClsCuenta holds one of them.</summary>
    Public Class npJsonMonedaDenominaciones

        Public Class Denominacion
        End Class

    End Class

End Namespace
