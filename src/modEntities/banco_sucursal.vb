Namespace Global.modEntities

    ''' <summary>A branch of a bank (table banco_sucursal).</summary>
    Public Class banco_sucursal
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
    End Class

End Namespace
