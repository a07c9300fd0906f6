Namespace Global.modEntities

    ''' <summary>A kind of document (table tipo_comprobante) and its letter (A, B, C, ...).</summary>
    Public Class tipo_comprobante
        Inherits EntidadBase

        Public Property id As Integer
        Public Property descripcion As String = ""
        Public Property letra As String = ""

    End Class

End Namespace
