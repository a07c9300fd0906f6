Namespace Global.modFiscal

    ''' <summary>The fiscal data of an invoice as printed: the customer's name, address and document, its lines and payments.</summary>
    Public Class ClsFiscal

    End Class

End Namespace
