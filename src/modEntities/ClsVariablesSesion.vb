Imports System.Configuration
Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' The ERP's session: the open connection to the database, and the user, branch and company that
    ''' work in it. The start fills it with Iniciar.
    ''' </summary>
    Public Class ClsVariablesSesion

        Public Shared Property Instancia As New ClsVariablesSesion

        Private _Conn As MySqlConnection

        ''' <summary>The session's open connection, from the connection string "erp" of App.config.</summary>
        Public ReadOnly Property getConn As MySqlConnection
            Get
                If _Conn Is Nothing Then _Conn = New MySqlConnection(ConfigurationManager.ConnectionStrings("erp").ConnectionString)
                If _Conn.State <> ConnectionState.Open Then _Conn.Open()
                Return _Conn
            End Get
        End Property

        ''' <summary>Opens the session of a user in a branch, both loaded from the database.</summary>
        Public Sub Iniciar(ByVal IdUsuario As Integer, ByVal IdSucursal As Integer)
        End Sub

    End Class

End Namespace
