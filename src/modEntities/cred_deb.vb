Namespace Global.modEntities

    ''' <summary>A row of the table cred_deb.</summary>
    Public Class cred_deb
        Inherits EntidadBase

    End Class

End Namespace
