Namespace Global.modEntities

    ''' <summary>A row of the table provincia.</summary>
    Public Class provincia
        Inherits EntidadBase

    End Class

End Namespace
