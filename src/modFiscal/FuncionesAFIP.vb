Namespace Global.modFiscal

    ''' <summary>Fiscal computations on invoices.</summary>
    Public Module FuncionesAFIP

        ''' <summary>The invoice's total without its VAT.</summary>
        Public Function getSubtotalNeto(factura As modEntities.factura) As Decimal
            Dim f As Object = factura
            Return CDec(f.v_TotalFactura) - CDec(f.v_TotalIva)
        End Function

    End Module

End Namespace
