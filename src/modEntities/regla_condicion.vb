Namespace Global.modEntities

    ''' <summary>A condition of a rule (table regla_condicion): its field compared by operador with valor.</summary>
    Public Class regla_condicion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property regla_id As Integer
        Public Property regla_campo_id As Integer
        Public Property operador As String = ""
        Public Property valor As String = ""

        Private _Regla_campo As regla_campo
        Public ReadOnly Property Regla_campo As regla_campo
            Get
                Return Referencia(_Regla_campo, "regla_campo", regla_campo_id)
            End Get
        End Property

    End Class

End Namespace
