Namespace Global.modEntidad

    ''' <summary>A dialog to pick a customer; the chosen cliente is left in Tag.</summary>
    Public Class DlgCliente
        Inherits Form

    End Class

End Namespace
