Namespace Global.modEntities

    ''' <summary>
    ''' A property that products (pertenece PRODUCTO) or stock units (PRODUCTO_STK) of a category may have,
    ''' of tipo SELECCION, MULTIPLE, ...; visibilidad says which copy of a receipt shows it (T, C, P, ...).
    ''' </summary>
    Public Class propiedad
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property titulo As String = ""
        Public Property descripcion As String = ""
        Public Property pertenece As String = ""
        Public Property tipo As String = ""
        Public Property visibilidad As String = ""
        Public Property rubro_id As Integer
        Public Property orden As Integer
        Public Property muestra_masivo As Boolean
        Public Property baja As Boolean

        Public ReadOnly Property v_Nombre As String
            Get
                Return nombre
            End Get
        End Property

    End Class

End Namespace
