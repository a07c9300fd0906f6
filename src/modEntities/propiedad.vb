Namespace Global.modEntities

    ''' <summary>A property that products (pertenece PRODUCTO) may have, of tipo SELECCION, MULTIPLE, ...</summary>
    Public Class propiedad
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property pertenece As String = ""
        Public Property tipo As String = ""

        Public ReadOnly Property v_Nombre As String
            Get
                Return nombre
            End Get
        End Property

    End Class

End Namespace
