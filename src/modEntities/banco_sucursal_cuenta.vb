Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A bank account of the company (table banco_sucursal_cuenta) and its ledger account.</summary>
    Public Class banco_sucursal_cuenta
        Inherits EntidadBase

        Public Property id As Integer
        Public Property descripcion As String = ""
        Public Property nro_cuenta As String = ""
        Public Property cuenta_id As Integer
        Public Property banco_sucursal_id As Integer

        Private _Banco_sucursal As banco_sucursal
        Public ReadOnly Property Banco_sucursal As banco_sucursal
            Get
                Return Referencia(_Banco_sucursal, "banco_sucursal", banco_sucursal_id)
            End Get
        End Property

        Public ReadOnly Property v_Descripcion As String
            Get
                Return (descripcion & " " & nro_cuenta).Trim
            End Get
        End Property
    End Class

End Namespace
