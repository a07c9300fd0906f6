Namespace Global.modEntities

    ''' <summary>A colouring rule (table regla): rows that meet all its conditions take its color.</summary>
    Public Class regla
        Inherits EntidadBase

        Public Property id As Integer
        Public Property regla_aplica_id As Integer
        Public Property nombre As String = ""
        Public Property color As String = ""

        Private _lstReglaCondicion As List(Of regla_condicion)
        Public ReadOnly Property lstReglaCondicion As List(Of regla_condicion)
            Get
                Return Hijos(_lstReglaCondicion, "regla_condicion", "regla_id", id)
            End Get
        End Property

    End Class

End Namespace
