Namespace Global.modEntities

    ''' <summary>
    ''' The ERP's settings, each read from the table parametro, where its default is stored when the
    ''' row is missing.
    ''' </summary>
    Public Class cfg_Configuracion

    End Class

End Namespace
