Namespace Global.modEntities

    ''' <summary>A row of the table cuenta.</summary>
    Public Class cuenta
        Inherits EntidadBase

    End Class

End Namespace
