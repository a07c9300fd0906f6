Namespace Global.modEntities

    ''' <summary>A row of the table parametro: one named setting of the ERP.</summary>
    Public Class parametro
        Inherits EntidadBase

    End Class

End Namespace
