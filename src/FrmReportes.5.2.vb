' Builds the optional filter controls of the report form's left panel on demand and fills them
' from the shared catalogues and the current session. Every method places its controls at column X
' and the running vertical cursor Y, then advances Y so the next control lands below, so the order
' of calls sets the order on screen. Each combo field is created only once, while refilling the
' fixed option lists on every call. The branch combo and the deposit combo are linked: changing
' the branch reloads the deposits for it through CargarDepositosPorSucursal.
Option Compare Text
Imports modEntities
Imports modEntities.ClsEnumerados
Imports modFunciones

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds a checkbox and a user combo hidden until shown by its caller. The list holds active
    ''' users who are joined to the current session branch's user list, optionally preceded by a
    ''' "(Todas)" placeholder whose id is left at its default. Calling it again once the combo
    ''' exists does nothing.
    ''' </summary>
    Public Sub ComboboxUsuariosEmpresa(Optional incluyeNinguno As Boolean = False)
        If cbxUsuarios Is Nothing Then
            chkUsuarios = New CheckBox
            With chkUsuarios
                .Location = New System.Drawing.Point(X, Y)
                .Text = "Usuario:"
                .Visible = True
                Y += .Height
            End With
            spcIzq.Panel1.Controls.Add(chkUsuarios)

            cbxUsuarios = New ComboBox
            With cbxUsuarios
                Y += .Margin.Top
                .FormattingEnabled = True
                .Location = New System.Drawing.Point(X, Y)
                .Name = "cbxUsuarios"
                .Size = New System.Drawing.Size(155, 21)
                .TabIndex = 10
                .DropDownStyle = ComboBoxStyle.DropDownList
                .DisplayMember = "ApeyNom"
                .ValueMember = "id"
                Dim todas As New List(Of usuario)
                If incluyeNinguno Then
                    ' Item adicional para filtrar por TODOS los usuarios
                    Dim sinUsuario As New usuario With {
                        .apellido = "(Todas)"
                    }
                    todas.Add(sinUsuario)
                End If
                ' The join keeps only users whose entidad_id appears as usuario_id in the branch's
                ' user list; a user linked twice would be listed twice.
                todas.AddRange((From u In ClsEnumerados.Instancia.lst_Usuario
                                Join us In ClsVariablesSesion.Instancia.Sucursal.lst_UsuarioSucursal On u.entidad_id Equals us.usuario_id
                                Where u.activo
                                Select u).ToList)
                .DataSource = todas
                .Visible = False ' saldra cuando se haga click en chk o lo hara visible desde afuera el que lo llamo
                Y += .Height + .Margin.Bottom
            End With
            spcIzq.Panel1.Controls.Add(cbxUsuarios)
        End If
    End Sub


    ''' <summary>
    ''' Lists only accounts whose madre_id equals the fixed parent value, shown by descripcion with
    ''' id as value. The combo is drawn 25 pixels below Y and Y then moves by 25.
    ''' </summary>
    Public Sub ComboboxCuentas()
        If cbxCuentas Is Nothing Then ' si está nothing AUN NO SE AGREGO
            cbxCuentas = New ComboBox
            With cbxCuentas
                .FormattingEnabled = True
                .Location = New System.Drawing.Point(X, Y + 25)
                .Name = "cbxCuentas"
                .Size = New System.Drawing.Size(155, 21)
                .TabIndex = 10
                .DropDownStyle = ComboBoxStyle.DropDownList
                .DisplayMember = "descripcion"
                .ValueMember = "id"
                .DataSource = (From c In ClsEnumerados.Instancia.Cuentas Where c.madre_id = 11110000 Select c).ToList
                .Visible = True
                Y += 25
            End With
            spcIzq.Panel1.Controls.Add(cbxCuentas)
        End If
    End Sub

    ''' <summary>
    ''' Adds the card label and combo, each placed 25 pixels below the cursor, so the cursor moves
    ''' 50 pixels in all. The label is kept in the lblUsuarios field.
    ''' </summary>
    Public Sub ComboboxTarjetas(Optional incluyeNinguna As Boolean = False)
        If cbxTarjetas Is Nothing Then ' si está nothing AUN NO SE AGREGO
            lblUsuarios = New Label()
            With lblUsuarios
                .Location = New System.Drawing.Point(X, Y + 25)
                .Text = "Tarjeta:"
                .Visible = True
                spcIzq.Panel1.Controls.Add(lblUsuarios)
                Y += 25
            End With

            cbxTarjetas = New ComboBox
            With cbxTarjetas
                .FormattingEnabled = True
                .Location = New System.Drawing.Point(X, Y + 25)
                .Name = "cbxTarjetas"
                .Size = New System.Drawing.Size(155, 21)
                .TabIndex = 10
                .DropDownStyle = ComboBoxStyle.DropDownList
                .DisplayMember = "nombre"
                .ValueMember = "id"

                ' With the placeholder a new list is built so "(Todas)" comes first; without it
                ' the combo binds straight to the shared card list.
                If incluyeNinguna Then
                    Dim sinUno As New tarjeta With {
                        .nombre = "(Todas)"
                    }
                    Dim ls As New List(Of tarjeta)
                    ls.Add(sinUno)
                    ls.AddRange(ClsEnumerados.Instancia.lst_tarjeta)
                    .DataSource = ls
                Else
                    .DataSource = ClsEnumerados.Instancia.lst_tarjeta
                End If

                .Visible = True
            End With
            Y += 25
            spcIzq.Panel1.Controls.Add(cbxTarjetas)
        End If
    End Sub

    ''' <summary>
    ''' The combo is created once, but its two items are rebuilt on each call, so a repeated call
    ''' resets the choice to "Fecha Emision".
    ''' </summary>
    Public Sub ComboEmitido()
        If cbxEmitido Is Nothing Then
            cbxEmitido = New ComboBox()
            With cbxEmitido
                Y += .Margin.Top
                .Location = New System.Drawing.Point(X, Y)
                .DropDownStyle = ComboBoxStyle.DropDownList
                spcIzq.Panel1.Controls.Add(cbxEmitido)
                Y += .Height + .Margin.Bottom
            End With
        End If

        With cbxEmitido
            .Items.Clear()
            .Items.Add("Fecha Emision")
            .Items.Add("Fecha Cobro")
            .SelectedIndex = 0
        End With
    End Sub

    ''' <summary>
    ''' Index 0 is "SI" and index 2 carries valorTodas, so callers read the choice by position or
    ''' text. With Option Compare Text the empty-label test ignores case.
    ''' </summary>
    Public Sub ComboConciliados(Optional textoLabel As String = "", Optional valorTodas As String = "AMBAS")
        Dim lbl As New Label
        With lbl
            .Name = "lblConicliados"
            .Text = IIf(textoLabel <> "", textoLabel, "Operaciones conciliadas") & ":"
            .AutoSize = True
            Y += .Margin.Top
            .Location = New System.Drawing.Point(X, Y)
            spcIzq.Panel1.Controls.Add(lbl)
            Y += .Height
            ' The label and the combo both follow _siempreVisibleConciliado, so they show or hide
            ' together.
            .Visible = _siempreVisibleConciliado
        End With

        If cbxConciliados Is Nothing Then
            cbxConciliados = New ComboBox
            With cbxConciliados
                Y += .Margin.Top
                .Location = New System.Drawing.Point(X, Y)
                .DropDownStyle = ComboBoxStyle.DropDownList
                spcIzq.Panel1.Controls.Add(cbxConciliados)
                Y += .Height + .Margin.Bottom
                .Visible = _siempreVisibleConciliado
            End With
        End If

        With cbxConciliados
            .Items.Clear()
            .Items.Add("SI")
            .Items.Add("NO")
            .Items.Add(valorTodas)
            .SelectedIndex = 0
        End With
    End Sub
    ''' <summary>
    ''' Same pattern as the reconciled combo, but the default at index 0 is "NO", so unpaid invoices
    ''' stay excluded unless the user picks "SI".
    ''' </summary>
    Public Sub ComboFactNoPagas(Optional textoLabel As String = "")
        Dim lbl As New Label
        With lbl
            .Name = "lblFactNoPagas"
            .Text = IIf(textoLabel <> "", textoLabel, "Incluir Fact. No Pagas") & ":"
            .AutoSize = True
            Y += .Margin.Top
            .Location = New System.Drawing.Point(X, Y)
            spcIzq.Panel1.Controls.Add(lbl)
            Y += .Height
            .Visible = _siempreVisibleFactNoPagas
        End With

        If cbxFactNoPagas Is Nothing Then
            cbxFactNoPagas = New ComboBox
            With cbxFactNoPagas
                Y += .Margin.Top
                .Location = New System.Drawing.Point(X, Y)
                .DropDownStyle = ComboBoxStyle.DropDownList
                spcIzq.Panel1.Controls.Add(cbxFactNoPagas)
                Y += .Height + .Margin.Bottom
                .Visible = _siempreVisibleFactNoPagas
            End With
        End If

        With cbxFactNoPagas
            .Items.Clear()
            .Items.Add("NO")
            .Items.Add("SI")
            .SelectedIndex = 0
        End With
    End Sub

    ''' <summary>
    ''' Reads the parameter with "0" as its default, so the control appears only when the stored
    ''' value is numeric and non-zero. Otherwise nothing is added, Y does not move and cbxReal stays
    ''' Nothing.
    ''' </summary>
    Public Sub ComboReal()
        Dim usa_reg_real = parametro.GetValor("USA REG_REAL", CStr(0), "Si el sistema usa operaciones ficticias (con reg_real=0)")

        ' IsNumeric is checked first so that CBool never sees a non-numeric string; "1" or any
        ' other non-zero number counts as true.
        If IsNumeric(usa_reg_real) AndAlso CBool(usa_reg_real) Then
            Dim lbl As New Label
            With lbl
                .Name = "lblReal"
                .Text = "Operaciones Reales:"
                .AutoSize = True
                Y += .Margin.Top
                .Location = New System.Drawing.Point(X, Y)
                spcIzq.Panel1.Controls.Add(lbl)
                Y += .Height
                .Visible = _siempreVisibleReal
            End With

            If cbxReal Is Nothing Then
                cbxReal = New ComboBox
                With cbxReal
                    Y += .Margin.Top
                    .Location = New System.Drawing.Point(X, Y)
                    .DropDownStyle = ComboBoxStyle.DropDownList
                    spcIzq.Panel1.Controls.Add(cbxReal)
                    Y += .Height + .Margin.Bottom
                    .Visible = _siempreVisibleReal
                End With
            End If

            With cbxReal
                .Items.Clear()
                .Items.Add("SI")
                .Items.Add("NO")
                .Items.Add("AMBAS")
                .SelectedIndex = 0
            End With
        End If
    End Sub

    ''' <summary>
    ''' The list comes from sucursal.SetComboBox, with incluirTodas passed through, and the
    ''' session's branch is preselected.
    ''' </summary>
    Public Sub ComboSucursales(Optional incluirTodas As Boolean = True)
        Dim lbl As New Label
        lbl.Text = "Sucursal: "
        lbl.AutoSize = True
        Y += lbl.Margin.Top
        lbl.Location = New System.Drawing.Point(X, Y)
        spcIzq.Panel1.Controls.Add(lbl)
        Y += lbl.Height

        If cbxSucursal Is Nothing Then
            cbxSucursal = New ComboBox
            With cbxSucursal
                Y += .Margin.Top
                .Location = New System.Drawing.Point(X, Y)
                .DropDownStyle = ComboBoxStyle.DropDownList
                ' The dropdown opens 100 pixels wider than the closed combo so long branch names
                ' fit.
                .DropDownWidth = .Width + 100
                spcIzq.Panel1.Controls.Add(cbxSucursal)
                Y += .Height + .Margin.Bottom
                sucursal.SetComboBox(cbxSucursal, False, incluirTodas, True)
                .SelectedValue = ClsVariablesSesion.Instancia.Sucursal.id
            End With
        End If
    End Sub

    Public Sub ComboSucursalesYDepositos(incluirTodosDepositos As Boolean)
        Me._incluirTodosDepositosCmb = incluirTodosDepositos

        Dim lbl As New Label
        With lbl
            .Text = "Sucursal: "
            .AutoSize = True
            Y += .Margin.Top
            .Location = New System.Drawing.Point(X, Y)
            spcIzq.Panel1.Controls.Add(lbl)
            Y += .Height
        End With

        If cbxSucursalConDeposito Is Nothing Then
            cbxSucursalConDeposito = New ComboBox
            With cbxSucursalConDeposito
                Y += .Margin.Top
                .Location = New System.Drawing.Point(X, Y)
                .DropDownStyle = ComboBoxStyle.DropDownList
                .DropDownWidth = .Width + 100
                spcIzq.Panel1.Controls.Add(cbxSucursalConDeposito)
                Y += .Height + .Margin.Bottom
                ' Filling and preselecting the branch combo raises SelectedIndexChanged while the
                ' deposit combo may not exist yet. The handler then does nothing, and the explicit
                ' load at the end of this method fills the deposits.
                sucursal.SetComboBox(cbxSucursalConDeposito, False, False, True)
                .SelectedValue = ClsVariablesSesion.Instancia.Sucursal.id
            End With
        End If

        Dim lblDp As New Label
        With lblDp
            .Text = "Depósito: "
            .AutoSize = True
            Y += .Margin.Top
            .Location = New System.Drawing.Point(X, Y)
            spcIzq.Panel1.Controls.Add(lblDp)
            Y += .Height
        End With

        If cbxDepositoPorSucursal Is Nothing Then
            cbxDepositoPorSucursal = New ComboBox
            With cbxDepositoPorSucursal
                Y += .Margin.Top
                .Location = New System.Drawing.Point(X, Y)
                .DropDownStyle = ComboBoxStyle.DropDownList
                .DropDownWidth = .Width + 100
                spcIzq.Panel1.Controls.Add(cbxDepositoPorSucursal)
                Y += .Height + .Margin.Bottom
                .ValueMember = "id"
                .DisplayMember = "nombre"
            End With
        End If

        ' Loads the deposits for the branch already selected, whether the combos were just created
        ' or already existed.
        CargarDepositosPorSucursal()
    End Sub

    Private Sub CargarDepositosPorSucursal()
        If Me.cbxSucursalConDeposito IsNot Nothing AndAlso Me.cbxDepositoPorSucursal IsNot Nothing Then
            Dim idSuc = 0
            If cbxSucursalConDeposito.SelectedValue IsNot Nothing Then Integer.TryParse(cbxSucursalConDeposito.SelectedValue.ToString, idSuc)
            Dim lstDepositos As New List(Of deposito)
            If Me._incluirTodosDepositosCmb Then
                lstDepositos.Add(New deposito With {.nombre = "(TODOS)"})
            End If
            If idSuc > 0 Then
                lstDepositos.AddRange((From dep In ClsEnumerados.Instancia.lst_Deposito Where dep.sucursal_id = idSuc Order By dep.nombre
                                       Select dep).ToList)
            End If
            cbxDepositoPorSucursal.DataSource = lstDepositos
            If lstDepositos.Count > 0 Then cbxDepositoPorSucursal.SelectedIndex = 0
            FuncUtiles.cbxAjustaAncho(cbxDepositoPorSucursal)
        End If
    End Sub

    ''' <summary>
    ''' Keeps the deposit combo in step with the branch choice, including changes made in code
    ''' through SelectedValue.
    ''' </summary>
    Private Sub cbxSucursalConDeposito_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxSucursalConDeposito.SelectedIndexChanged
        CargarDepositosPorSucursal()
    End Sub
End Class
