Namespace Global.modEntities

    ''' <summary>A credit or debit card (table tarjeta).</summary>
    Public Class tarjeta
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property cuenta_id As Integer

    End Class

End Namespace
