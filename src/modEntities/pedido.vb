Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A client's order (table pedido), taken by a user for a client branch.</summary>
    Public Class pedido
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nro As String = ""
        Public Property cliente_sucursal_id As Integer
        Public Property sucursal_id As Integer
        Public Property usuario_id As Integer
        Public Property fechahora As Date
        Public Property observaciones As String = ""

        ''' <summary>
        ''' Cache of the order's lines. Nothing means not loaded yet, so the first read of
        ''' lst_Pedido_linea runs the query and later reads reuse the list until the setter replaces
        ''' it.
        ''' </summary>
        Private _lst As List(Of pedido_linea)
        Public Property lst_Pedido_linea As List(Of pedido_linea)
            Get
                ' Loads this order's lines in id order through the session connection, not a
                ' connection passed in by the caller.
                If _lst Is Nothing Then _lst = Consultar(Of pedido_linea)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM pedido_linea WHERE pedido_id = @p0 ORDER BY id", id)
                Return _lst
            End Get
            Set(value As List(Of pedido_linea))
                _lst = value
            End Set
        End Property

        Private _ClienteSucursal As cliente_sucursal
        Public ReadOnly Property ClienteSucursal As cliente_sucursal
            Get
                ' The client branch is resolved from cliente_sucursal_id by Referencia, which gets
                ' the backing field and the table name; Sucursal and Usuario below follow the same
                ' pattern with their own keys.
                Return Referencia(_ClienteSucursal, "cliente_sucursal", cliente_sucursal_id)
            End Get
        End Property

        Private _Sucursal As sucursal
        Public ReadOnly Property Sucursal As sucursal
            Get
                Return Referencia(_Sucursal, "sucursal", sucursal_id)
            End Get
        End Property

        Private _Usuario As usuario
        Public ReadOnly Property Usuario As usuario
            Get
                Return Referencia(_Usuario, "usuario", usuario_id)
            End Get
        End Property

        ''' <summary>The orders with the given ids.</summary>
        Public Shared Function FillListByPedidoIdsIds(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of pedido)
            ' Returns the orders whose id is in ids, in id order; the whole list is passed as the
            ' single parameter @p0 of the IN clause.
            Return Consultar(Of pedido)(Conn, "SELECT * FROM pedido WHERE id IN (@p0) ORDER BY id", ids)
        End Function

    End Class

End Namespace
