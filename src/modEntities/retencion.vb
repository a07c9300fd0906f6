Namespace Global.modEntities

    ''' <summary>
    ''' A withholding applied to supplier payments: alicuota percent (alicuota_no_inscripto for suppliers
    ''' not registered for income tax) of what the month's payments exceed minimo_no_imponible by.
    ''' </summary>
    Public Class retencion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property cuenta_id As Integer
        Public Property alicuota As Decimal
        Public Property alicuota_no_inscripto As Decimal
        Public Property minimo_no_imponible As Decimal

        ''' <summary>
        ''' The amount to withhold from a payment of Importe, given what was already paid (pagadoMes)
        ''' and withheld (retenidoMes) in the month; never below 0.
        ''' </summary>
        Public Function CalcularImporte(ByVal Importe As Decimal, ByVal inscripto As Boolean, ByVal pagadoMes As Decimal, ByVal retenidoMes As Decimal) As Decimal
            Dim Base = Importe + pagadoMes - minimo_no_imponible
            If Base <= 0 Then Return 0
            Return Math.Max(0D, Base * If(inscripto, alicuota, alicuota_no_inscripto) / 100 - retenidoMes)
        End Function

    End Class

End Namespace
