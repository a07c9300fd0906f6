Namespace Global.modEntities

    ''' <summary>
    ''' A session of a cash register, numbered nro_caja_operacion: opened by usuario_id at apertura,
    ''' closed at cierre (unset while open), by usuario_cierre_id when another user closed it.
    ''' </summary>
    Public Class caja_operacion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property caja_id As Integer
        Public Property nro_caja_operacion As Integer
        Public Property usuario_id As Integer
        Public Property apertura As Date
        ''' <summary>
        ''' Left at Date.MinValue while the session is open; vCerrada treats any other value as
        ''' closed.
        ''' </summary>
        Public Property cierre As Date

        Private _Caja As caja
        Public ReadOnly Property Caja As caja
            Get
                Return Referencia(_Caja, "caja", caja_id)
            End Get
        End Property

        Private _Usuario As usuario
        Public ReadOnly Property Usuario As usuario
            Get
                ' Resolved once and kept. A usuario_id of 0 or less, or a GetById that finds
                ' nobody, stores an empty usuario, so the property never returns Nothing. A later
                ' change of usuario_id is not picked up.
                If _Usuario Is Nothing Then _Usuario = If(If(usuario_id > 0, usuario.GetById(usuario_id), Nothing), New usuario)
                Return _Usuario
            End Get
        End Property

        Private _lstCajaFormaPago As List(Of caja_forma_pago)
        Public ReadOnly Property lstCajaFormaPago As List(Of caja_forma_pago)
            Get
                ' The session's caja_forma_pago rows, matched on caja_operacion_id = id through
                ' Hijos.
                Return Hijos(_lstCajaFormaPago, "caja_forma_pago", "caja_operacion_id", id)
            End Get
        End Property

        Public ReadOnly Property vCerrada As Boolean
            Get
                Return cierre <> Date.MinValue
            End Get
        End Property

        ''' <summary>The user who closed the session (0 when not recorded).</summary>
        Public ReadOnly Property vUsuarioCierreIdAdic As Integer
            Get
                ' Read from the adicional data under the key usuario_cierre_id; a missing entry
                ' becomes 0 before CInt converts it.
                Return CInt(If(getAdicional("usuario_cierre_id"), 0))
            End Get
        End Property

        Private _UsuarioCierre As usuario
        Public ReadOnly Property vUsuarioCierreAdic As usuario
            Get
                ' Same caching as Usuario, keyed on vUsuarioCierreIdAdic, so a session without a
                ' recorded closer yields an empty usuario.
                If _UsuarioCierre Is Nothing Then _UsuarioCierre = If(If(vUsuarioCierreIdAdic > 0, usuario.GetById(vUsuarioCierreIdAdic), Nothing), New usuario)
                Return _UsuarioCierre
            End Get
        End Property

    End Class

End Namespace
