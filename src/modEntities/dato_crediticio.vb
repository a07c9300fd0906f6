Namespace Global.modEntities

    ''' <summary>A row of the table dato_crediticio: a client's employer and income.</summary>
    Public Class dato_crediticio
        Inherits EntidadBase

        Public Property id As Integer
        Public Property entidad_id As Integer
        Public Property lugar_trabajo As String = ""
        Public Property ingresos As Decimal
        Public Property observaciones As String = ""

    End Class

End Namespace
