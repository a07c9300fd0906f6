Namespace Global.modEntities

    ''' <summary>The balance of an account over a period, summed from libro_diario.</summary>
    Public Class oLibroDiario

    End Class

End Namespace
