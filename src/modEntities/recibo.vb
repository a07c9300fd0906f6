Namespace Global.modEntities

    ''' <summary>A row of the table recibo.</summary>
    Public Class recibo
        Inherits EntidadBase

    End Class

End Namespace
