Namespace Global.modEntities

    ''' <summary>A message of a conversation (table comunicacion_linea).</summary>
    Public Class comunicacion_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property comunicacion_id As Integer
        Public Property fechahora As Date
        Public Property texto As String = ""

    End Class

End Namespace
