Namespace Global.modEntities

    ''' <summary>A row of the table ordencompra.</summary>
    Public Class ordencompra
        Inherits EntidadBase

    End Class

End Namespace
