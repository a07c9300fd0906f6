Namespace Global.modEntities

    ''' <summary>A row of the table cheque.</summary>
    Public Class cheque
        Inherits EntidadBase

    End Class

End Namespace
