Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A row of the table autorizacion: a named authorization, granted to the users of usuario_autorizado.</summary>
    Public Class autorizacion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String
        Public Property descripcion As String

        Private _lst_UsuarioAutorizado As List(Of usuario_autorizado)

        Public ReadOnly Property lst_UsuarioAutorizado As List(Of usuario_autorizado)
            Get
                If _lst_UsuarioAutorizado Is Nothing Then
                    _lst_UsuarioAutorizado = Consultar(Of usuario_autorizado)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM usuario_autorizado WHERE autorizacion_id = @p0", id)
                End If
                Return _lst_UsuarioAutorizado
            End Get
        End Property

        ''' <summary>Deletes the authorization and its grants.</summary>
        Public Sub Delete(ByVal Conn As MySqlConnection, ByVal Tr As MySqlTransaction)
            Using Comm = Comando(Conn, "DELETE FROM usuario_autorizado WHERE autorizacion_id = @p0; DELETE FROM autorizacion WHERE id = @p0", {id})
                Comm.Transaction = Tr
                Comm.ExecuteNonQuery()
            End Using
        End Sub

    End Class

    ''' <summary>A row of the table usuario_autorizado: an authorization granted to a user.</summary>
    Public Class usuario_autorizado
        Inherits EntidadBase

        Public Property id As Integer
        Public Property autorizacion_id As Integer
        Public Property usuario_id As Integer

    End Class

End Namespace
