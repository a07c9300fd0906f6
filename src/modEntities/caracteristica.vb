Namespace Global.modEntities

    ''' <summary>A row of the table caracteristica: a value of a kind (tipo) that entities may carry.</summary>
    Public Class caracteristica
        Inherits EntidadBase

        Public Property id As Integer
        Public Property tipo As String = ""
        Public Property descripcion As String = ""

    End Class

End Namespace
