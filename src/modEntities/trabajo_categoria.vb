Namespace Global.modEntities

    ''' <summary>A row of the table trabajo_categoria: a category of the jobs (trabajo) a branch does.</summary>
    Public Class trabajo_categoria
        Inherits EntidadBase

        Public Property id As Integer
        Public Property descripcion As String = ""
        Public Property baja As Boolean

    End Class

End Namespace
