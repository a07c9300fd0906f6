Namespace Global.modFiscal

    ''' <summary>Fiscal computations on invoices.</summary>
    Public Module FuncionesAFIP

    End Module

End Namespace
