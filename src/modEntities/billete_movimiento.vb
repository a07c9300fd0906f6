Namespace Global.modEntities

    ''' <summary>A banknote going in (INGRESO) or out (EGRESO) in an operation (table billete_movimiento).</summary>
    Public Class billete_movimiento
        Inherits EntidadBase

        Public Property id As Integer
        Public Property billete_id As Integer
        Public Property proceso_id As Integer
        Public Property tipo As String = ""
        Public Property fechahora As Date

        Private _Billete As billete
        Public ReadOnly Property Billete As billete
            Get
                Return Referencia(_Billete, "billete", billete_id)
            End Get
        End Property

        Private _Proceso As proceso
        Public ReadOnly Property Proceso As proceso
            Get
                Return Referencia(_Proceso, "proceso", proceso_id)
            End Get
        End Property
    End Class

End Namespace
