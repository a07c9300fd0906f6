Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A row of the table cliente_usuario_sucursal: the salesperson of a client in a branch.</summary>
    Public Class cliente_usuario_sucursal
        Inherits EntidadBase

        Public Property id As Integer
        Public Property cliente_id As Integer
        Public Property usuario_id As Integer
        Public Property sucursal_id As Integer
        Public Property empresa_id As Integer
        Public Property adicionales As String = ""

        Public Property Usuario As usuario
            Get
                ' Loaded on first read and cached. When PorId finds no row, a new empty usuario is
                ' kept instead, so callers never see Nothing here.
                If _Usuario Is Nothing Then _Usuario = If(PorId(Of usuario)(ClsVariablesSesion.Instancia.getConn, "usuario", usuario_id), New usuario)
                Return _Usuario
            End Get
            Set(value As usuario)
                _Usuario = value
            End Set
        End Property
        Private _Usuario As usuario

        Public Property Sucursal As sucursal
            Get
                ' Same lazy pattern as Usuario. The setter lets a caller preload the sucursal and
                ' avoid the query.
                If _Sucursal Is Nothing Then _Sucursal = If(PorId(Of sucursal)(ClsVariablesSesion.Instancia.getConn, "sucursal", sucursal_id), New sucursal)
                Return _Sucursal
            End Get
            Set(value As sucursal)
                _Sucursal = value
            End Set
        End Property
        Private _Sucursal As sucursal

        ''' <summary>The assignments of the clients whose entity ids are Ids.</summary>
        Public Shared Function FillListByEntidadIds(Ids As List(Of Integer), Conn As MySqlConnection) As List(Of cliente_usuario_sucursal)
            ' The given ids are matched against the cliente_id column; the list is passed as the
            ' single value for @p0.
            Return Consultar(Of cliente_usuario_sucursal)(Conn, "SELECT * FROM cliente_usuario_sucursal WHERE cliente_id IN (@p0)", Ids)
        End Function

    End Class

End Namespace
