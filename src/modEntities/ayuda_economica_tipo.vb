Namespace Global.modEntities

    ''' <summary>A row of the table ayuda_economica_tipo: a kind of loan and the accounts its interest, VAT and instalment charges post to.</summary>
    Public Class ayuda_economica_tipo
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property cuenta_interes_id As Integer
        Public Property cuenta_iva_id As Integer
        Public Property cuenta_gasto_cuota_fijo_id As Integer
        Public Property cuenta_gasto_cuota_porc_id As Integer
        Public Property cuenta_iva_gastos_cuota_id As Integer

    End Class

End Namespace
