Namespace Global.modFiscal

    ''' <summary>The tables of electronic invoicing: the letter and the operation of each voucher type code.</summary>
    Public Class FeTablas

    End Class

End Namespace
