Namespace Global.modEntities

    ''' <summary>A banknote taken in (tipo INGRESO) or given out (EGRESO) by an operation.</summary>
    Public Class billete_movimiento
        Inherits EntidadBase

        Public Property id As Integer
        Public Property billete_id As Integer
        ''' <summary>
        ''' The operation that took in or gave out the banknote; Proceso resolves it, and fechahora
        ''' takes its time from it.
        ''' </summary>
        Public Property proceso_id As Integer
        Public Property tipo As String = ""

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

        ''' <summary>
        ''' Movements keep no date column; the time is read through Proceso on each access, from the
        ''' operation's fechahora.
        ''' </summary>
        Public ReadOnly Property fechahora As Date
            Get
                Return Proceso.fechahora
            End Get
        End Property

    End Class

End Namespace
