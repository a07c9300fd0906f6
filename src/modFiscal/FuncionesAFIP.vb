Namespace Global.modFiscal

    ''' <summary>Fiscal computations on invoices.</summary>
    Public Module FuncionesAFIP

        ''' <summary>The invoice's total without its VAT.</summary>
        Public Function getSubtotalNeto(factura As modEntities.factura) As Decimal
            Return factura.v_TotalFactura - factura.v_TotalIva
        End Function

    End Module

End Namespace
