Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>Bank charges on a bank account, booked under proceso_id.</summary>
    Public Class banco_gasto
        Inherits EntidadBase

        ''' <summary>
        ''' Key that lstBancoGastoLinea matches against the banco_gasto_id of each line.
        ''' </summary>
        Public Property id As Integer
        Public Property proceso_id As Integer
        Public Property banco_sucursal_cuenta_id As Integer
        Public Property fecha As Date

        ''' <summary>
        ''' Holder handed to Referencia together with the table name and banco_sucursal_cuenta_id;
        ''' the property has no setter, so the account is reached only through that id.
        ''' </summary>
        Private _Banco_sucursal_cuenta As banco_sucursal_cuenta
        Public ReadOnly Property Banco_sucursal_cuenta As banco_sucursal_cuenta
            Get
                Return Referencia(_Banco_sucursal_cuenta, "banco_sucursal_cuenta", banco_sucursal_cuenta_id)
            End Get
        End Property

        Private _lstBancoGastoLinea As List(Of banco_gasto_linea)
        Public ReadOnly Property lstBancoGastoLinea As List(Of banco_gasto_linea)
            Get
                ' Lines whose banco_gasto_id equals this id, with _lstBancoGastoLinea passed to
                ' Hijos as their holder.
                Return Hijos(_lstBancoGastoLinea, "banco_gasto_linea", "banco_gasto_id", id)
            End Get
        End Property

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of banco_gasto)
            ' The whole Ids list is bound to the single parameter @p0 inside IN; rows come back
            ' ordered by id.
            Return Consultar(Of banco_gasto)(Conn, "SELECT * FROM banco_gasto WHERE id IN (@p0) ORDER BY id", Ids)
        End Function

        Public Shared Function FillListByProcesoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of banco_gasto)
            ' Same query shape as FillListByIds, but it selects by the operation the charges were
            ' booked under.
            Return Consultar(Of banco_gasto)(Conn, "SELECT * FROM banco_gasto WHERE proceso_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
