Namespace Global.modEntities

    ''' <summary>A row of the table tarjeta.</summary>
    Public Class tarjeta
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""

    End Class

End Namespace
