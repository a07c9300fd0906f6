Namespace Global.modEntities

    ''' <summary>An account (nro_cuenta) at a bank branch (banco_sucursal_id), booked to cuenta_id.</summary>
    Public Class banco_sucursal_cuenta
        Inherits EntidadBase

        Public Property id As Integer
        Public Property banco_sucursal_id As Integer
        Public Property descripcion As String = ""
        Public Property nro_cuenta As String = ""
        Public Property cuenta_id As Integer
        Public Property empresa_id As Integer
        ''' <summary>The kind of account (CUENTA TARJETA for a card settlement account, ...).</summary>
        Public Property tipo As String = ""

        Private _Cuenta As cuenta
        Public ReadOnly Property Cuenta As cuenta
            Get
                Return Referencia(_Cuenta, "cuenta", cuenta_id)
            End Get
        End Property

        Private _Banco_sucursal As banco_sucursal
        Public ReadOnly Property Banco_sucursal As banco_sucursal
            Get
                Return Referencia(_Banco_sucursal, "banco_sucursal", banco_sucursal_id)
            End Get
        End Property

        ''' <summary>The bank branch's name, the account's description and number.</summary>
        Public ReadOnly Property v_Descripcion As String
            Get
                Return String.Join(" ", {Banco_sucursal.nombre, descripcion, nro_cuenta}.Where(Function(x) Not String.IsNullOrWhiteSpace(x)))
            End Get
        End Property

    End Class

End Namespace
