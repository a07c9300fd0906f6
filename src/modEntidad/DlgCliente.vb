Imports modEntities

Namespace Global.modEntidad

    ''' <summary>A dialog to pick a customer by name or CUIT; the chosen cliente is left in Tag.</summary>
    Public Class DlgCliente
        Inherits Form

        Private ReadOnly txtBuscar As New TextBox With {.Dock = DockStyle.Top}
        ''' <summary>
        ''' Each item is a cliente returned by Buscar, and the text shown comes from its ApeyNom
        ''' member.
        ''' </summary>
        Private ReadOnly lstClientes As New ListBox With {.Dock = DockStyle.Fill, .DisplayMember = "ApeyNom"}

        Public Sub New()
            Text = "Buscar Cliente"
            StartPosition = FormStartPosition.CenterParent
            ClientSize = New Size(400, 420)
            Dim botones As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .Height = 36}
            Dim btnAceptar As New Button With {.Text = "Aceptar"}
            ' Only Cancelar carries a DialogResult; Aceptar closes the dialog through Aceptar(),
            ' which needs a selection.
            Dim btnCancelar As New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel}
            AddHandler btnAceptar.Click, Sub() Aceptar()
            AddHandler lstClientes.DoubleClick, Sub() Aceptar()
            AddHandler txtBuscar.TextChanged, Sub() Buscar(txtBuscar.Text)
            ' The first load runs an empty search, which matches any row with a non-null field, up
            ' to 200 rows.
            AddHandler Load, Sub() Buscar("")
            ' The RightToLeft flow puts the first-added Cancelar at the right edge, with Aceptar
            ' to its left.
            botones.Controls.AddRange({btnCancelar, btnAceptar})
            ' The list is added first so the Fill control docks last and takes only the space the
            ' Top box and the Bottom bar leave.
            Controls.Add(lstClientes)
            Controls.Add(txtBuscar)
            Controls.Add(botones)
            AcceptButton = btnAceptar
            CancelButton = btnCancelar
        End Sub

        Private Sub Buscar(texto As String)
            ' Runs on every text change. The same @p0 pattern, trimmed and wrapped in %, is tested
            ' against apellido, nombre and cuil for a contains match.
            lstClientes.DataSource = Mapeo.Consultar(Of cliente)(ClsVariablesSesion.Instancia.getConn,
                "SELECT * FROM cliente WHERE apellido LIKE @p0 OR nombre LIKE @p0 OR cuil LIKE @p0 ORDER BY apellido, nombre LIMIT 200",
                "%" & texto.Trim & "%")
        End Sub

        Private Sub Aceptar()
            ' With nothing selected, the dialog stays open and Tag keeps its previous value.
            If lstClientes.SelectedItem Is Nothing Then Exit Sub
            Tag = lstClientes.SelectedItem
            DialogResult = DialogResult.OK
        End Sub

    End Class

End Namespace
