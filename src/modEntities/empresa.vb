Namespace Global.modEntities

    ''' <summary>A row of the table empresa.</summary>
    Public Class empresa
        Inherits EntidadBase

    End Class

End Namespace
