Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A bank account of the company (table banco_sucursal_cuenta) and its ledger account.</summary>
    Public Class banco_sucursal_cuenta
        Inherits EntidadBase

        Public Property id As Integer
        Public Property descripcion As String = ""
        Public Property nro_cuenta As String = ""
        Public Property cuenta_id As Integer

        Public ReadOnly Property v_Descripcion As String
            Get
                Return (descripcion & " " & nro_cuenta).Trim
            End Get
        End Property
    End Class

End Namespace
