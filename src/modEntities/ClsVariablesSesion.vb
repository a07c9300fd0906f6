Imports System.Configuration
Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' The ERP's session: the open connection to the database, and the user, branch and company that
    ''' work in it. The start fills it with Iniciar.
    ''' </summary>
    Public Class ClsVariablesSesion
        Inherits ClsMain

        Public Shared Property Instancia As New ClsVariablesSesion

        Private _Conn As MySqlConnection

        ''' <summary>The session's open connection, from the connection string "erp" of App.config.</summary>
        Public Shadows ReadOnly Property getConn As MySqlConnection
            Get
                If _Conn Is Nothing Then _Conn = New MySqlConnection(ConfigurationManager.ConnectionStrings("erp").ConnectionString)
                If _Conn.State <> ConnectionState.Open Then _Conn.Open()
                Return _Conn
            End Get
        End Property

        Private _Trn As MySqlTransaction

        ''' <summary>The open transaction of the session's connection; a new one begins after Commit or Rollback.</summary>
        Public Shadows ReadOnly Property gettrn As MySqlTransaction
            Get
                If _Trn Is Nothing OrElse _Trn.Connection Is Nothing Then _Trn = getConn.BeginTransaction()
                Return _Trn
            End Get
        End Property

        Public Property Usuario As usuario
        Public ReadOnly Property contexto As New ContextoConsultas
        Public Property Sucursal As sucursal
        Public Property Empresa As empresa

        Private _CajaOperacion As caja_operacion

        ''' <summary>The last register operation of the user in a register of the branch (an empty one when there is none).</summary>
        Public Property CajaOperacion As caja_operacion
            Get
                If _CajaOperacion Is Nothing Then
                    _CajaOperacion = If(Mapeo.ConsultarUno(Of caja_operacion)(getConn,
                        "SELECT co.* FROM caja_operacion co JOIN caja c ON c.id = co.caja_id WHERE co.usuario_id = @p0 AND c.sucursal_id = @p1 ORDER BY co.id DESC LIMIT 1",
                        Usuario.id, Sucursal.id), New caja_operacion)
                End If
                Return _CajaOperacion
            End Get
            Set(value As caja_operacion)
                _CajaOperacion = value
            End Set
        End Property

        ''' <summary>Opens the session of a user in a branch, both loaded from the database, with the branch's company.</summary>
        Public Sub Iniciar(ByVal IdUsuario As Integer, ByVal IdSucursal As Integer)
            Usuario = usuario.GetById(IdUsuario)
            If Usuario Is Nothing Then Throw New InvalidOperationException("No existe el usuario " & IdUsuario)
            Sucursal = sucursal.GetById(IdSucursal)
            If Sucursal Is Nothing Then Throw New InvalidOperationException("No existe la sucursal " & IdSucursal)
            Empresa = Sucursal.Empresa
            _CajaOperacion = Nothing
        End Sub

    End Class

End Namespace
