Namespace Global.modEntities

    ''' <summary>A cash transfer from one branch to another: sent by proceso_id, received by proceso_recibido_id, with its lines.</summary>
    Public Class transferencia
        Inherits EntidadBase

        Public Property id As Integer
        Public Property proceso_id As Integer
        Public Property proceso_recibido_id As Integer
        Public Property sucursal_origen_id As Integer
        Public Property sucursal_destino_id As Integer
        Public Property nro_transferencia As Integer
        Public Property usuario_origen_id As Integer
        Public Property observacion As String = ""

        ''' <summary>
        ''' Returns the destination branch id itself, not a sucursal; SucursalDestino gives the row.
        ''' </summary>
        Public ReadOnly Property sucursal_destino As Integer
            Get
                Return sucursal_destino_id
            End Get
        End Property

        Private _lst_TransferenciaLinea As List(Of transferencia_linea)
        Public Property lst_TransferenciaLinea As List(Of transferencia_linea)
            Get
                ' The lines are read by transferencia_id through Hijos with the backing field,
                ' which the setter replaces with a list the caller supplies.
                Return Hijos(_lst_TransferenciaLinea, "transferencia_linea", "transferencia_id", id)
            End Get
            Set(value As List(Of transferencia_linea))
                _lst_TransferenciaLinea = value
            End Set
        End Property

        Private _Proceso As proceso
        Public Property Proceso As proceso
            Get
                ' Resolves only the sending process; proceso_recibido_id has no object here.
                Return Referencia(_Proceso, "proceso", proceso_id)
            End Get
            Set(value As proceso)
                _Proceso = value
            End Set
        End Property

        Private _UsuarioOrigen As usuario
        Public ReadOnly Property UsuarioOrigen As usuario
            Get
                ' An id of 0 or less skips the query, and a user that GetById does not find is
                ' replaced as well, so after the first read the field holds a usuario (an empty
                ' one at worst) and later reads skip the lookup; vUsuarioOrigenAyN relies on this.
                If _UsuarioOrigen Is Nothing Then _UsuarioOrigen = If(If(usuario_origen_id > 0, usuario.GetById(usuario_origen_id), Nothing), New usuario)
                Return _UsuarioOrigen
            End Get
        End Property

        Public ReadOnly Property vUsuarioOrigenAyN As String
            Get
                Return UsuarioOrigen.ApeyNom
            End Get
        End Property

        Public ReadOnly Property v_SucursalOrigen As String
            Get
                Return SucursalOrigen.nombre
            End Get
        End Property

        Public ReadOnly Property v_nro_transferencia As String
            Get
                ' Passes the number, a width of 8 and the fill "0" to CerosAIzq for display.
                Return modFunciones.FuncUtiles.CerosAIzq(nro_transferencia, 8, "0", True)
            End Get
        End Property

        Public ReadOnly Property vObservacion As String
            Get
                Return observacion
            End Get
        End Property

        Private _SucursalOrigen As sucursal
        Public ReadOnly Property SucursalOrigen As sucursal
            Get
                ' The origin branch from sucursal_origen_id; v_SucursalOrigen reads its nombre.
                Return Referencia(_SucursalOrigen, "sucursal", sucursal_origen_id)
            End Get
        End Property

        Private _SucursalDestino As sucursal
        Public ReadOnly Property SucursalDestino As sucursal
            Get
                ' The destination branch from sucursal_destino_id, held in its own backing field
                ' apart from the origin's.
                Return Referencia(_SucursalDestino, "sucursal", sucursal_destino_id)
            End Get
        End Property

    End Class

End Namespace
