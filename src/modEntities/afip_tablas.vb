Namespace Global.modEntities

    ''' <summary>A code of the AFIP tables (table afip_tablas); the adicional JSON names its TABLA.</summary>
    Public Class afip_tablas
        Inherits EntidadBase

        Public Property id As Integer
        Public Property codigo As String = ""
        Public Property descripcion As String = ""
        Public Property adicional As String = ""

    End Class

End Namespace
