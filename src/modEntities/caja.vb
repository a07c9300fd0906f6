Namespace Global.modEntities

    ''' <summary>A row of the table caja.</summary>
    Public Class caja
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property sucursal_id As Integer

    End Class

End Namespace
