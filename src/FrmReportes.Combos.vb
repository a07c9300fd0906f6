' Builds the report filter controls on the left panel of the reports form at run time and
' remembers one user preference. Every builder places its controls at (X, Y) in spcIzq.Panel1 and
' then advances the shared Y cursor, so the order in which the builders are called sets the
' vertical layout. Most combos are created only once, guarded by an Is Nothing check, but their
' items are refilled on every call; several builders add a new label on every call. The
' total-without-promotions checkbox loads its initial state from a per-user setting, and
' GuardarPreferenciaTotalSinPromo writes that setting back. Option Compare Text makes string
' comparisons here, such as the "" and "1" checks, case-insensitive.
Option Compare Text

#Region "Imports"

Imports MySql.Data.MySqlClient
Imports modEntities
Imports modReportes.clases

#End Region 'Imports

Partial Public Class FrmReportes
    Inherits Form

#Region "Variables"

    ''' <summary>
    ''' Form key for the per-user configuration row. Loading and saving both pass this key with
    ''' CLAVE_MOSTRAR_SIN_PROMO, so the two constants must stay in step.
    ''' </summary>
    Private Const FORM_PREF_VENTAS_PROD_TRAB As String = "rptProductoServiciosTrabajos"
    Private Const CLAVE_MOSTRAR_SIN_PROMO As String = "mostrar_total_sin_promo"
    Protected Friend WithEvents cbxSucursal As ComboBox

#End Region 'Variables

#Region "Métodos"

    ''' <summary>
    ''' Creates the "Usuario:" checkbox and the user combo once. The combo lists active users linked
    ''' to the session's current branch, optionally led by a "(Todas)" entry.
    ''' </summary>
    Public Sub ComboboxUsuariosEmpresa(Optional incluyeNinguno As Boolean = False)
        If cbxUsuarios Is Nothing Then
            chkUsuarios = New CheckBox With {
                .Location = New Point(X, Y),
                .Text = "Usuario:",
                .Visible = True
            }
            ' Y moves down by the checkbox height first, so the combo is placed below the checkbox
            ' and not on top of it.
            Y += chkUsuarios.Height
            spcIzq.Panel1.Controls.Add(chkUsuarios)
            cbxUsuarios = New ComboBox()
            With cbxUsuarios
                Y += .Margin.Top
                .FormattingEnabled = True
                .Location = New Point(X, Y)
                .Name = "cbxUsuarios"
                .Size = New Size(155, 21)
                .TabIndex = 10
                .DropDownStyle = ComboBoxStyle.DropDownList
                .DisplayMember = "ApeyNom"
                .ValueMember = "id"
                Dim lstUsu As New List(Of usuario)
                If incluyeNinguno Then
                    ' The placeholder only gets an apellido, and it is always first, at index 0.
                    Dim uNinguno As New usuario With {.apellido = "(Todas)"}
                    lstUsu.Add(uNinguno)
                End If
                ' The join keeps only users whose entidad_id appears as usuario_id in the branch's
                ' user list, and the Where then drops inactive ones.
                lstUsu.AddRange((From u In ClsEnumerados.Instancia.lst_Usuario
                                 Join us In ClsVariablesSesion.Instancia.Sucursal.lst_UsuarioSucursal
                                On u.entidad_id Equals us.usuario_id
                                 Where u.activo
                                 Select u).ToList())
                .DataSource = lstUsu
                ' The combo is added hidden, so only the checkbox shows after this call.
                .Visible = False
                Y += .Height + .Margin.Bottom
            End With
            spcIzq.Panel1.Controls.Add(cbxUsuarios)
        End If
    End Sub

    ''' <summary>
    ''' Creates the account combo once, bound to accounts whose madre_id equals 11110000, with
    ''' descripcion shown and id as the value.
    ''' </summary>
    Public Sub ComboboxCuentas()
        If cbxCuentas Is Nothing Then
            cbxCuentas = New ComboBox() With {
                .FormattingEnabled = True,
                .Location = New Point(X, Y + 25),
                .Name = "cbxCuentas",
                .Size = New Size(155, 21),
                .TabIndex = 10,
                .DropDownStyle = ComboBoxStyle.DropDownList,
                .DisplayMember = "descripcion",
                .ValueMember = "id",
                .DataSource = (From c As cuenta In ClsEnumerados.Instancia.Cuentas
                                Where c.madre_id = 11110000).ToList,
                .Visible = True
            }
            ' The combo is placed at Y + 25 and Y then grows by 25. For example, Y = 100 puts the
            ' combo at 125 and leaves Y at 125.
            Y += 25
            spcIzq.Panel1.Controls.Add(cbxCuentas)
        End If
    End Sub

    Public Sub ComboboxTarjetas(Optional incluyeNinguna As Boolean = False)
        If cbxTarjetas Is Nothing Then
            ' The card label is stored in the lblUsuarios field, so this call replaces whatever
            ' that field held.
            lblUsuarios = New Label With {
                .Location = New Point(X, Y + 25),
                .Text = "Tarjeta:",
                .Visible = True
            }
            spcIzq.Panel1.Controls.Add(lblUsuarios)
            ' With a starting Y of 100, the label sits at 125, the combo at 150, and Y ends at
            ' 150.
            Y += 25
            cbxTarjetas = New ComboBox() With {
                .FormattingEnabled = True,
                .Location = New Point(X, Y + 25),
                .Name = "cbxTarjetas",
                .Size = New Size(155, 21),
                .TabIndex = 10,
                .DropDownStyle = ComboBoxStyle.DropDownList,
                .DisplayMember = "nombre",
                .ValueMember = "id"
            }
            ' With the option on, a new list is built with "(Todas)" first. Without it, the combo
            ' binds straight to the shared card list.
            If incluyeNinguna Then
                Dim tarNinguna As New tarjeta With {.nombre = "(Todas)"}
                Dim lstTar As New List(Of tarjeta) From {tarNinguna}
                lstTar.AddRange(ClsEnumerados.Instancia.lst_tarjeta)
                cbxTarjetas.DataSource = lstTar
            Else
                cbxTarjetas.DataSource = ClsEnumerados.Instancia.lst_tarjeta
            End If
            cbxTarjetas.Visible = True
            Y += 25
            spcIzq.Panel1.Controls.Add(cbxTarjetas)
        End If
    End Sub

    Private WithEvents cbxEmitido As ComboBox
    ''' <summary>
    ''' Creates the date-basis combo once, then on every call resets it to the two date options and
    ''' selects "Fecha Emision" (index 0).
    ''' </summary>
    Public Sub ComboEmitido()
        If cbxEmitido Is Nothing Then
            cbxEmitido = New ComboBox
            With cbxEmitido
                Y += .Margin.Top
                .Location = New Point(X, Y)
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

    ' Checkbox para incluir/no incluir columnas con datos del total de la factura antes de las promociones (p. ej. reconocimiento de seguro)
    Private Sub AgrCheckTotalSinPromo()
        ' A new checkbox is made on every call and replaces the field, so
        ' GuardarPreferenciaTotalSinPromo reads the latest one.
        chkTotalSinPromo = New CheckBox With {
            .Name = "chkTotalSinPromo",
            .Text = "Mostrar total sin promociones",
            .AutoSize = True
        }
        Y += chkTotalSinPromo.Margin.Top
        chkTotalSinPromo.Location = New Point(X, Y)
        ttp.SetToolTip(chkTotalSinPromo, "Agrega la columna con el importe sin descontar las promociones de factura (p. ej. reconocimiento de seguro).")

        ' The box starts checked only when the stored value is "1". Any exception while reading
        ' the setting leaves it unchecked.
        Try
            Dim usu_conf As usuario_configuracion = usuario_configuracion.GetPorUsuarioForm(ClsVariablesSesion.Instancia.Usuario.id, FORM_PREF_VENTAS_PROD_TRAB, ClsVariablesSesion.Instancia.getConn)
            chkTotalSinPromo.Checked = (usu_conf.GetValor(CLAVE_MOSTRAR_SIN_PROMO) = "1")
        Catch ex As Exception
            chkTotalSinPromo.Checked = False
        End Try

        spcIzq.Panel1.Controls.Add(chkTotalSinPromo)
        Y += chkTotalSinPromo.Height + chkTotalSinPromo.Margin.Bottom
    End Sub

    ''' <summary>
    ''' Saves the checkbox state as "1" for checked and "" for unchecked, and writes only when this
    ''' differs from the stored value. Nothing happens when the checkbox was never created.
    ''' </summary>
    Private Sub GuardarPreferenciaTotalSinPromo()
        If Not chkTotalSinPromo Is Nothing Then
            ' Any exception during the save is swallowed, so the caller always continues.
            Try
                Dim conn As MySqlConnection = ClsVariablesSesion.Instancia.getConn
                Dim usu_conf As usuario_configuracion = usuario_configuracion.GetPorUsuarioForm(ClsVariablesSesion.Instancia.Usuario.id, FORM_PREF_VENTAS_PROD_TRAB, conn)
                Dim nuevoValor = If(chkTotalSinPromo.Checked, "1", "")
                If usu_conf.GetValor(CLAVE_MOSTRAR_SIN_PROMO) = nuevoValor Then
                    Exit Sub
                End If

                usu_conf.SetValor(CLAVE_MOSTRAR_SIN_PROMO, nuevoValor)
                ' The id is tested as a Boolean: a nonzero id updates the existing row, and zero
                ' inserts a new one.
                If usu_conf.id Then usu_conf.Update(conn, Nothing) Else usu_conf.Insert(conn, Nothing)
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Adds a caption label on every call, creates the generic combo once, and replaces its items
    ''' with the given options.
    ''' </summary>
    Public Sub ComboGenerico(textoLabel As String, ParamArray opciones As String())
        Dim nuevoLabel As New Label
        With nuevoLabel
            .Name = "lblGenerico"
            .Text = textoLabel + ":"
            .AutoSize = True
            Y += .Margin.Top
            .Location = New Point(X, Y)
            spcIzq.Panel1.Controls.Add(nuevoLabel)
            Y += .Height
        End With

        If cbxGenerico Is Nothing Then
            cbxGenerico = New ComboBox()
            With cbxGenerico
                .Name = "cbxGenerico"
                Y += .Margin.Top
                .Location = New Point(X, Y)
                .DropDownStyle = ComboBoxStyle.DropDownList
                ' The drop-down list opens 100 pixels wider than the combo, so longer option texts
                ' stay readable.
                .DropDownWidth = .Width + 100 ' se necesita más ancho para que se ve el contenido del combo cuando se despliega

                spcIzq.Panel1.Controls.Add(cbxGenerico)
                Y += .Height + .Margin.Bottom
            End With
        End If
        With cbxGenerico
            .Items.Clear()
            .Items.AddRange(opciones)
            ' With no options passed, SelectedIndex stays -1, so getComboGenerico returns 0.
            If .Items.Count > 0 Then
                .SelectedIndex = 0
            End If
        End With
    End Sub

    ''' <summary>
    ''' Returns the selection as a 1-based number, with 0 for no combo or no selection. For example,
    ''' picking the second option returns 2.
    ''' </summary>
    Protected Function getComboGenerico() As Integer
        If cbxGenerico Is Nothing Then
            Return 0
        Else
            Return cbxGenerico.SelectedIndex + 1
        End If
    End Function

    ''' <summary>
    ''' Agrega un control combobox con 3 opciones (Si/No/Ambos) para reportes.
    ''' </summary>
    ''' <param name="valorTodas">Valor para la opción "Todas las opciones". Puede utilizarse un valor más breve (p. ej. "AMBAS") para simplificar la legibilidad.</param>
    Public Sub ComboConciliados(Optional textoLabel As String = "", Optional valorTodas As String = "AMBAS")
        ' The label is added on every call. Its visibility, and the combo's, follow
        ' _siempreVisibleConciliado.
        Dim nuevoLabel As New Label
        With nuevoLabel
            .Name = "lblConicliados"
            ' An empty textoLabel falls back to "Operaciones conciliadas", and ":" is appended in
            ' both cases.
            .Text = CStr(IIf(Not textoLabel = "", textoLabel, "Operaciones conciliadas")) + ":"
            .AutoSize = True
            Y += .Margin.Top
            .Location = New Point(X, Y)
            spcIzq.Panel1.Controls.Add(nuevoLabel)
            Y += .Height
            .Visible = _siempreVisibleConciliado
        End With

        Dim nuevoControl As ComboBox
        If cbxConciliados Is Nothing Then
            cbxConciliados = New ComboBox
            nuevoControl = cbxConciliados
            With nuevoControl
                Y += .Margin.Top
                .Location = New Point(X, Y)
                .DropDownStyle = ComboBoxStyle.DropDownList
                spcIzq.Panel1.Controls.Add(nuevoControl)
                Y += .Height + .Margin.Bottom
                .Visible = _siempreVisibleConciliado
            End With
        End If
        ' Index 0 is SI, 1 is NO and 2 is valorTodas. The default selection is SI.
        With cbxConciliados
            .Items.Clear()
            .Items.Add("SI")
            .Items.Add("NO")
            .Items.Add(valorTodas)
            .SelectedIndex = 0
        End With
    End Sub

    ''' <summary>
    ''' Same pattern as ComboConciliados, but its visibility follows _siempreVisibleFactNoPagas.
    ''' </summary>
    Public Sub ComboFactNoPagas(Optional textoLabel As String = "")
        Dim nuevoLabel As New Label With {
            .Name = "lblFactNoPagas",
            .Text = CStr(IIf(textoLabel <> "", textoLabel, "Incluir Fact. No Pagas")) + ":",
            .AutoSize = True
        }
        Y += nuevoLabel.Margin.Top
        nuevoLabel.Location = New Point(X, Y)
        spcIzq.Panel1.Controls.Add(nuevoLabel)
        Y += nuevoLabel.Height
        nuevoLabel.Visible = _siempreVisibleFactNoPagas

        If cbxFactNoPagas Is Nothing Then
            cbxFactNoPagas = New ComboBox
            With cbxFactNoPagas
                Y += .Margin.Top
                .Location = New Point(X, Y)
                .DropDownStyle = ComboBoxStyle.DropDownList
                spcIzq.Panel1.Controls.Add(cbxFactNoPagas)
                Y += .Height + .Margin.Bottom
                .Visible = _siempreVisibleFactNoPagas
            End With
        End If
        ' NO comes first, so the default is to leave unpaid invoices out.
        With cbxFactNoPagas
            .Items.Clear()
            .Items.Add("NO")
            .Items.Add("SI")
            .SelectedIndex = 0
        End With
    End Sub

    Public Sub ComboReal()
        ' The "USA REG_REAL" parameter is read with a default of 0. The controls are built only
        ' when the value is numeric and nonzero; otherwise nothing is added and Y stays unchanged.
        Dim conf_use_regreal As String = parametro.GetValor("USA REG_REAL", 0, "Si el sistema usa operaciones ficticias (con reg_real=0)")
        If IsNumeric(conf_use_regreal) AndAlso conf_use_regreal Then
            Dim nuevoLabel As New Label
            With nuevoLabel
                .Name = "lblReal"
                .Text = "Operaciones Reales:"
                .AutoSize = True
                Y += .Margin.Top
                .Location = New Point(X, Y)
                spcIzq.Panel1.Controls.Add(nuevoLabel)
                Y += .Height
                .Visible = _siempreVisibleReal
            End With

            If cbxReal Is Nothing Then
                cbxReal = New ComboBox
                With cbxReal
                    Y += .Margin.Top
                    .Location = New Point(X, Y)
                    .DropDownStyle = ComboBoxStyle.DropDownList
                    spcIzq.Panel1.Controls.Add(cbxReal)
                    Y += .Height + .Margin.Bottom
                    .Visible = _siempreVisibleReal
                End With
            End If
            ' The options are SI, NO and AMBAS, at indices 0, 1 and 2, with SI selected by
            ' default.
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
    ''' Permite seleccionar la sucursal en la que se van a realizar los reportes.
    ''' </summary>
    ''' <param name="incluirTodas">True implica que se muestra la opción "Todas" entre las sucursales de la empresa.</param>
    Public Sub ComboSucursales(Optional incluirTodas As Boolean = True)
        ' A new label is added on every call, while the combo itself is created and filled only
        ' the first time.
        Dim lblSuc As New Label With {.Text = "Sucursal: ", .AutoSize = True}
        Y += lblSuc.Margin.Top
        lblSuc.Location = New Point(X, Y)
        spcIzq.Panel1.Controls.Add(lblSuc)
        Y += lblSuc.Height
        If cbxSucursal Is Nothing Then
            cbxSucursal = New ComboBox
            With cbxSucursal
                Y += .Margin.Top
                .Location = New Point(X, Y)
                .DropDownStyle = ComboBoxStyle.DropDownList
                ' Widens the drop-down list by 100 pixels, as in ComboGenerico.
                .DropDownWidth = .Width + 100 ' se necesita más ancho para que se ve el contenido del combo cuando se despliega

                spcIzq.Panel1.Controls.Add(cbxSucursal)
                Y += .Height + .Margin.Bottom
                sucursal.SetComboBox(cbxSucursal, False, incluirTodas, True)
                ' Set after the combo is filled by sucursal.SetComboBox, so that the session's
                ' current branch starts out selected.
                .SelectedValue = ClsVariablesSesion.Instancia.Sucursal.id
            End With
        End If
    End Sub
#End Region 'Métodos

End Class
