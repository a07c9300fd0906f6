Imports modEntities

Namespace Global.modPermisos

    ''' <summary>Grants a named authorization to the users checked in the list, and takes it from the others.</summary>
    Public Class FrmUsuariosAutorizados
        Inherits Form

        Private ReadOnly NombreAutorizacion As String
        Private ReadOnly clbUsuarios As New CheckedListBox With {.Dock = DockStyle.Fill, .CheckOnClick = True, .DisplayMember = "ApeyNom"}
        Private WithEvents btnAceptar As New Button With {.Text = "Aceptar", .Dock = DockStyle.Bottom}

        Public Sub New(ByVal NombreAutorizacion As String)
            Me.NombreAutorizacion = NombreAutorizacion
            Text = "Usuarios autorizados: " & NombreAutorizacion
            StartPosition = FormStartPosition.CenterParent
            Controls.Add(clbUsuarios)
            Controls.Add(btnAceptar)
            AcceptButton = btnAceptar
            ' Ids of the users now holding the authorization, matched by name regardless of case,
            ' as EstaAutorizadoPara does. A name that is not in autorizacion yet gives an empty
            ' list.
            Dim Ids = Tabla(ClsVariablesSesion.Instancia.getConn, "SELECT ua.usuario_id FROM usuario_autorizado ua JOIN autorizacion a ON a.id = ua.autorizacion_id WHERE UPPER(a.nombre) = UPPER(@p0)", NombreAutorizacion) _
                .Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))).ToList
            ' Inactive users are listed only when they already hold the grant, so they keep it
            ' unless unchecked. Each user starts checked if its id is in Ids.
            For Each u In ClsEnumerados.Instancia.lst_Usuario.Where(Function(x) x.activo OrElse Ids.Contains(x.id)).OrderBy(Function(x) x.ApeyNom)
                clbUsuarios.Items.Add(u, Ids.Contains(u.id))
            Next
        End Sub

        Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
            Dim Conn = ClsVariablesSesion.Instancia.getConn
            Dim Id = Escalar(Conn, "SELECT id FROM autorizacion WHERE UPPER(nombre) = UPPER(@p0)", NombreAutorizacion)
            ' The grant list is replaced as a whole: every row for this authorization is deleted,
            ' then one row is inserted per checked user.
            Ejecutar(Conn, "DELETE FROM usuario_autorizado WHERE autorizacion_id = @p0", Id)
            For Each u As usuario In clbUsuarios.CheckedItems
                Ejecutar(Conn, "INSERT INTO usuario_autorizado (autorizacion_id, usuario_id) VALUES (@p0, @p1)", Id, u.id)
            Next
            ' Clears the cached authorization list, as EstaAutorizadoPara does after creating a
            ' name.
            ClsEnumerados.Instancia.lst_autorizacion = Nothing
            ' Setting DialogResult closes the form when it was opened with ShowDialog.
            DialogResult = DialogResult.OK
        End Sub

    End Class

End Namespace
