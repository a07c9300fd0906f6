Imports modEntities

Namespace Global.modPermisos

    ''' <summary>
    ''' The authorizations of the users: a named authorization (table autorizacion) is granted to the
    ''' users listed for it in usuario_autorizado; a superuser holds them all.
    ''' </summary>
    Public Class ClsPermisos

        ''' <summary>
        ''' Whether the user holds the named authorization. A name not yet in the database is created
        ''' with the description, granted to nobody. With MostrarMensaje a refusal is shown to the user.
        ''' </summary>
        Public Shared Function EstaAutorizadoPara(ByVal Usuario As usuario, ByVal NombreAutorizacion As String, ByVal MostrarMensaje As Boolean, ByVal Mensaje As String, ByVal Descripcion As String) As Boolean
            Dim Conn = ClsVariablesSesion.Instancia.getConn
            Dim Id = Escalar(Conn, "SELECT id FROM autorizacion WHERE UPPER(nombre) = UPPER(@p0)", NombreAutorizacion)
            If Id Is Nothing Then
                Ejecutar(Conn, "INSERT INTO autorizacion (nombre, descripcion) VALUES (@p0, @p1)", NombreAutorizacion, Descripcion)
                ClsEnumerados.Instancia.lst_autorizacion = Nothing
            End If
            Dim Autorizado = Usuario IsNot Nothing AndAlso (Usuario.superusuario OrElse
                (Id IsNot Nothing AndAlso CInt(Escalar(Conn, "SELECT COUNT(*) FROM usuario_autorizado WHERE autorizacion_id = @p0 AND usuario_id = @p1", Id, Usuario.id)) > 0))
            If Not Autorizado AndAlso MostrarMensaje Then
                MessageBox.Show(If(String.IsNullOrEmpty(Mensaje), "No está autorizado para: " & NombreAutorizacion, Mensaje), "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            Return Autorizado
        End Function

    End Class

End Namespace
