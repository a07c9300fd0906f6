Imports modEntities

''' <summary>The session opened from rows, and the settings read from the table parametro.</summary>
Public Class SesionTests

    Private Shared Sub Sql(Texto As String, ParamArray Valores() As Object)
        Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores)
    End Sub

    ''' <summary>
    ''' Reads the global row of a setting (sucursal_id 0) straight from the table. This lets a test
    ''' check what GetValor stored, not only what it returned.
    ''' </summary>
    Private Shared Function Valor(Nombre As String) As Object
        Return Mapeo.Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT valor FROM parametro WHERE nombre = @p0 AND sucursal_id = 0", Nombre)
    End Function

    <Fact>
    Public Sub IniciarCargaUsuarioSucursalYEmpresaDeLasFilas()
        ' Starts session (1, 1) first because the helpers reach the database through the session's
        ' connection.
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        ' Deletes before inserting so the fixed id 77 does not collide with rows left by an
        ' earlier run.
        Sql("DELETE FROM empresa WHERE id = 77")
        Sql("DELETE FROM sucursal WHERE id = 77")
        Sql("DELETE FROM usuario WHERE id = 77")
        Sql("INSERT INTO empresa (id, razonsocial, cuit) VALUES (77, 'PRUEBA SA', '30-1')")
        Sql("INSERT INTO sucursal (id, empresa_id, nombre) VALUES (77, 77, 'NORTE')")
        Sql("INSERT INTO usuario (id, entidad_id, usuario, activo) VALUES (77, 77, 'pepe', 1)")
        Try
            ClsVariablesSesion.Instancia.Iniciar(77, 77)
            With ClsVariablesSesion.Instancia
                Assert.Equal("pepe", .Usuario.usuario)
                Assert.Equal("NORTE", .Sucursal.nombre)
                Assert.Equal("PRUEBA SA", .Empresa.razonsocial)
                ' The expected value shows v_EmpresaSucursal joins the company's razonsocial and
                ' the branch nombre with one space.
                Assert.Equal("PRUEBA SA NORTE", .Sucursal.v_EmpresaSucursal)
            End With
            ' User 77 with branch 78, a row this test never inserts, is expected to make Iniciar
            ' throw.
            Assert.Throws(Of InvalidOperationException)(Sub() ClsVariablesSesion.Instancia.Iniciar(77, 78))
        Finally
            ' Restores session (1, 1) even on failure, so later tests do not run on company and
            ' branch 77.
            ClsVariablesSesion.Instancia.Iniciar(1, 1)
        End Try
    End Sub

    <Fact>
    Public Sub GetValorGuardaElDefectoDeUnaFilaFaltanteYDevuelveElGuardado()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("DELETE FROM parametro WHERE nombre = 'PRUEBA SESION'")

        ' With no row present, GetValor returns the default "5" and also writes it as the global
        ' row, as the next assert checks.
        Assert.Equal("5", parametro.GetValor("PRUEBA SESION", "5", "Prueba", ClsEnumerados.Acceso.Sistema, "PRUEBA"))
        Assert.Equal("5", Valor("PRUEBA SESION"))

        ' Once the row exists, the stored value wins over the default: "9" comes back, not "5".
        Sql("UPDATE parametro SET valor = '9' WHERE nombre = 'PRUEBA SESION'")
        Assert.Equal("9", parametro.GetValor("PRUEBA SESION", "5", "Prueba", ClsEnumerados.Acceso.Sistema, "PRUEBA"))

        ' A row for branch 1 is returned instead of the global "9" when GetValor gets the
        ' session's branch id, which is 1 after Iniciar(1, 1).
        Sql("INSERT INTO parametro (nombre, valor, sucursal_id) VALUES ('PRUEBA SESION', '3', 1)")
        Assert.Equal("3", parametro.GetValor("PRUEBA SESION", "5", "Prueba", ClsVariablesSesion.Instancia.Sucursal.id))
    End Sub

    <Fact>
    Public Sub ParamDeConfiguracionSeLeeDeLaTabla()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("DELETE FROM parametro WHERE nombre IN ('LOGO REPORTES SIN BORDE', 'MARGENES MM FE')")

        ' A missing row reads as False and, as the next assert shows, is created with "0"; the
        ' update then flips it to "1".
        Assert.False(cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE)
        Assert.Equal("0", Valor("LOGO REPORTES SIN BORDE"))
        Sql("UPDATE parametro SET valor = '1' WHERE nombre = 'LOGO REPORTES SIN BORDE'")
        Assert.True(cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE)

        ' The value "5;6;7;8" maps in order to top, bottom, left and right margins.
        Sql("INSERT INTO parametro (nombre, valor) VALUES ('MARGENES MM FE', '5;6;7;8')")
        Dim M = cfg_Configuracion.Param_MARGENES_MM_FE
        Assert.Equal({5.0, 6.0, 7.0, 8.0}, {M.Superior, M.Inferior, M.Izquierdo, M.Derecho})
    End Sub

End Class
