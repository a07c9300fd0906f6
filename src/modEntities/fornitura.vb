Namespace Global.modEntities

    ''' <summary>A row of the table fornitura: a kind of part that work orders use.</summary>
    Public Class fornitura
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""

    End Class

End Namespace
