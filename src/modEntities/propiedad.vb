Namespace Global.modEntities

    ''' <summary>A property that products (pertenece PRODUCTO) may have, of tipo SELECCION, MULTIPLE, ...</summary>
    Public Class propiedad
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property pertenece As String = ""
        Public Property tipo As String = ""

    End Class

End Namespace
