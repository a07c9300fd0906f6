Namespace Global.modFiscal

    ''' <summary>The tables of electronic invoicing: the letter and the operation of each AFIP voucher type code.</summary>
    Public Class FeTablas

        Private Shared ReadOnly tipos As New Dictionary(Of Integer, String()) From {
            {1, {"A", "FACTURA"}}, {2, {"A", "NOTA DE DEBITO"}}, {3, {"A", "NOTA DE CREDITO"}}, {4, {"A", "RECIBO"}},
            {6, {"B", "FACTURA"}}, {7, {"B", "NOTA DE DEBITO"}}, {8, {"B", "NOTA DE CREDITO"}}, {9, {"B", "RECIBO"}},
            {11, {"C", "FACTURA"}}, {12, {"C", "NOTA DE DEBITO"}}, {13, {"C", "NOTA DE CREDITO"}}, {15, {"C", "RECIBO"}},
            {51, {"M", "FACTURA"}}, {52, {"M", "NOTA DE DEBITO"}}, {53, {"M", "NOTA DE CREDITO"}}, {54, {"M", "RECIBO"}},
            {201, {"A", "FACTURA DE CREDITO ELECTRONICA"}}, {202, {"A", "NOTA DE DEBITO ELECTRONICA"}}, {203, {"A", "NOTA DE CREDITO ELECTRONICA"}},
            {206, {"B", "FACTURA DE CREDITO ELECTRONICA"}}, {207, {"B", "NOTA DE DEBITO ELECTRONICA"}}, {208, {"B", "NOTA DE CREDITO ELECTRONICA"}},
            {211, {"C", "FACTURA DE CREDITO ELECTRONICA"}}, {212, {"C", "NOTA DE DEBITO ELECTRONICA"}}, {213, {"C", "NOTA DE CREDITO ELECTRONICA"}}}

        ''' <summary>The letter (A, B, C, M) of the voucher type code; empty for an unknown code.</summary>
        Public Shared Function GetLetraTipoComprobante(factura As modEntities.factura, codigo As Integer) As String
            Return If(tipos.ContainsKey(codigo), tipos(codigo)(0), "")
        End Function

        ''' <summary>The operation (FACTURA, NOTA DE CREDITO, ...) of the voucher type code; empty for an unknown code.</summary>
        Public Shared Function GetOperacionTipoComprobante(factura As modEntities.factura, codigo As Integer) As String
            Return If(tipos.ContainsKey(codigo), tipos(codigo)(1), "")
        End Function

    End Class

End Namespace
