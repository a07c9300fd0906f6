Namespace Global.modEntities

    ''' <summary>A row of the table billete.</summary>
    Public Class billete
        Inherits EntidadBase

    End Class

End Namespace
