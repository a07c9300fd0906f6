Namespace Global.modEntities

    ''' <summary>A kind of stock error (table error_stock) that counts and inventories record.</summary>
    Public Class error_stock
        Inherits EntidadBase

        Public Property id As Integer
        Public Property descripcion As String = ""
        Public Property tipo As String = ""

    End Class

End Namespace
