Imports modEntities
Imports modPermisos

Public Class PermisosTests

    ' Print and export of a report are shown only to the users granted its authorization; the first
    ' ask creates the authorization, granted to nobody; a superuser holds them all.
    <Fact>
    Public Sub PermisoLeidoDeLaBase()
        Dim Conn = ClsVariablesSesion.Instancia.getConn
        Const NOMBRE = "IMPRIMIR_REPORTE_PRUEBAPERMISOS"
        Ejecutar(Conn, "DELETE ua FROM usuario_autorizado ua JOIN autorizacion a ON a.id = ua.autorizacion_id WHERE a.nombre = @p0", NOMBRE)
        Ejecutar(Conn, "DELETE FROM autorizacion WHERE nombre = @p0", NOMBRE)
        Dim u As New usuario With {.id = 4242}

        Assert.False(ClsPermisos.EstaAutorizadoPara(u, NOMBRE, False, "", "Creado dinamicamente"))
        Dim Id = Escalar(Conn, "SELECT id FROM autorizacion WHERE nombre = @p0", NOMBRE)
        Assert.NotNull(Id)

        Ejecutar(Conn, "INSERT INTO usuario_autorizado (autorizacion_id, usuario_id) VALUES (@p0, @p1)", Id, u.id)
        Assert.True(ClsPermisos.EstaAutorizadoPara(u, NOMBRE.ToLower, False, "", ""))
        Assert.False(ClsPermisos.EstaAutorizadoPara(New usuario With {.id = 4243}, NOMBRE, False, "", ""))
        Assert.True(ClsPermisos.EstaAutorizadoPara(New usuario With {.id = 4243, .superusuario = True}, NOMBRE, False, "", ""))
        Assert.Equal(1L, Convert.ToInt64(Escalar(Conn, "SELECT COUNT(*) FROM autorizacion WHERE nombre = @p0", NOMBRE)))
    End Sub

End Class
