Namespace Global.modEntities

    ''' <summary>A row of the table pais: a country.</summary>
    Public Class pais
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""

    End Class

End Namespace
