' Builds report filter controls at runtime in the left pane of the form's split container, placing
' each one at the shared X and Y layout cursor. Each builder advances Y after placing its
' controls, so the order of calls sets the vertical order of the filters. The combo builders check
' their form field first and only create controls while it is Nothing, so repeated calls do not
' stack duplicates. User and supplier lists come from the shared enumeration and session
' singletons, or from a data-access call.
Imports modEntities
Imports modFunciones
Imports Telerik.WinControls.UI

Partial Class FrmReportes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates the label and combo only once, but rebinds DataSource on every call, so callers can
    ''' refresh the list of cajas without adding controls. Y advances by each control's height plus
    ''' its bottom margin.
    ''' </summary>
    Protected Sub AgrComboboxCajas(lstCaja As List(Of caja))
        If cbxCajas Is Nothing Then
            lblCaja = New Label
            With lblCaja
                .Location = New Point(CInt(X), CInt(Y))
                .Text = "Caja:"
                .Visible = True
                Y += .Height + .Margin.Bottom
            End With
            spcIzq.Panel1.Controls.Add(lblCaja)
            cbxCajas = New ComboBox
            With cbxCajas
                .FormattingEnabled = True
                .Location = New Point(CInt(X), CInt(Y))
                .Name = "cbxCajas"
                .Size = New Size(155, 21)
                .TabIndex = 10
                .DropDownStyle = ComboBoxStyle.DropDownList
                ' These member names must match properties of caja, or the items will not show the
                ' right text and value.
                .DisplayMember = "nombre"
                .ValueMember = "id"
                .Visible = True
                Y += .Height + .Margin.Bottom
            End With
            spcIzq.Panel1.Controls.Add(cbxCajas)
        End If
        ' By this point cbxCajas has either been created above or already existed, so this check
        ' always passes.
        If cbxCajas IsNot Nothing Then
            cbxCajas.DataSource = lstCaja
        End If
    End Sub

    ''' <summary>
    ''' There is no guard here, so each call adds a new label and date control, and Nro keeps their
    ''' names distinct. A call uses 125 pixels: with Y=40, the label sits at 40, the control at 65,
    ''' and the next filter starts at 165.
    ''' </summary>
    Protected Function AgrFechaAmigable(Nro As Short, Lba As String, Optional formato As DateTimePickerFormat = DateTimePickerFormat.Short, Optional formatoPersonalizado As String = "") As UC_FechaAmigable.UcFechaAmigable
        Dim lbl As New Label
        lbl.Location = New Point(CInt(X), CInt(Y))
        Dim fecha As UC_FechaAmigable.UcFechaAmigable
        With lbl
            ' Y moves only after the label's Location has been set, so the label keeps the old Y
            ' and the date control goes 25 below it.
            Y += 25
            .Size = New Size(100, 20)
            .Name = "Titulo" & Nro
            .Text = Lba
            .AutoSize = True
        End With
        spcIzq.Panel1.Controls.Add(lbl)
        fecha = New UC_FechaAmigable.UcFechaAmigable
        fecha.Location = New Point(CInt(X), CInt(Y))
        fecha.Name = "FechaAmigable" & Nro
        fecha.Combo.Size = New Size(104, 20)
        FuncUtiles.cbxAjustaAncho(fecha.Combo)
        fecha.setOrientacion(True)
        fecha.SetDefecto("Hoy")
        ' A custom format that is empty or only whitespace falls back to the fixed day/month/year
        ' hour:minute pattern.
        If Not String.IsNullOrWhiteSpace(formatoPersonalizado) Then
            fecha.setFormat(formato, formatoPersonalizado)
        Else
            fecha.setFormat(formato, "dd/MM/yyyy HH:mm")
        End If
        Y += 100
        spcIzq.Panel1.Controls.Add(fecha)
        Return fecha
    End Function

    Protected Sub AgrComboboxUsuariosEmpresa()
        ' Uses the full company user list, which the overload below narrows to the current branch.
        AgrComboboxUsuariosEmpresa(ClsEnumerados.Instancia.lst_Usuario)
    End Sub

    Protected Sub AgrComboboxUsuariosEmpresa(lstUsuario As List(Of usuario))
        If cbxUsuarios Is Nothing Then
            lblUsuarios = New Label
            With lblUsuarios
                ' The label goes at Y+25 and then Y moves by 25, so the combo lands 25 below the
                ' label. Starting at Y=100, the label is at 125, the combo at 150, and Y ends at
                ' 175.
                .Location = New Point(CInt(X), CInt(Y + 25))
                .Text = "Usuario:"
                .Visible = True
            End With
            spcIzq.Panel1.Controls.Add(lblUsuarios)
            Y += 25
            cbxUsuarios = New ComboBox
            With cbxUsuarios
                .FormattingEnabled = True
                .Location = New Point(CInt(X), CInt(Y + 25))
                .Name = "cbxUsuarios"
                .Size = New Size(155, 21)
                .TabIndex = 10
                .DropDownStyle = ComboBoxStyle.DropDownList
                .DisplayMember = "ApeyNom"
                .ValueMember = "id"
                ' The join keeps only active users that are linked to the session's branch,
                ' matching entidad_id to usuario_id.
                .DataSource = (From u In lstUsuario
                               Join us In ClsVariablesSesion.Instancia.Sucursal.lst_UsuarioSucursal On u.entidad_id Equals us.usuario_id
                               Where u.activo
                               Select u).ToList
                .Visible = True
                Y += 50
            End With
            spcIzq.Panel1.Controls.Add(cbxUsuarios)
        End If
    End Sub

    ''' <summary>
    ''' Adds a checkbox and an autocomplete supplier list once. The display property is set by the
    ''' caller, and the data comes from FillListConRestricciones with fixed arguments.
    ''' </summary>
    Public Sub cbxProveedoresTelerik(Optional SoloCatalogo As Boolean = False, Optional DisplayMember As String = "razon_social")
        If cbxRadProveedores Is Nothing Then
            chkProveedor = New CheckBox
            With chkProveedor
                .Location = New Point(CInt(X), CInt(Y))
                .Size = New Size(100, 20)
                .Name = "chkProveedor"
                .Text = "¿Filtrar por Proveedor?"
                .AutoSize = True
            End With
            spcIzq.Panel1.Controls.Add(chkProveedor)
            Y += 25
            cbxRadProveedores = New RadDropDownList
            With cbxRadProveedores
                .FormattingEnabled = True
                .Location = New Point(CInt(X), CInt(Y))
                .Name = "cbxRadProveedores"
                .Size = New Size(155, 21)
                .TabIndex = 10
                .DisplayMember = DisplayMember
                .ValueMember = "id"
                .DataSource = proveedor.FillListConRestricciones(Cls.getConn, "", "", False, True, 0, Nothing)
                .AutoCompleteMode = AutoCompleteMode.Suggest
                ' The custom suggest helper is installed first, and then Contains mode matches
                ' typed text anywhere in the display text, not only at its start.
                .DropDownListElement.AutoCompleteSuggest = New CustomAutoCompleteSuggestHelper(cbxRadProveedores.DropDownListElement)
                .DropDownListElement.AutoCompleteSuggest.SuggestMode = SuggestMode.Contains
                .Visible = True
                Y += 50
            End With
            spcIzq.Panel1.Controls.Add(cbxRadProveedores)
            ' The filter starts enabled, so the supplier selection applies unless the user clears
            ' the box.
            chkProveedor.Checked = True
        End If
    End Sub

    Protected Sub AgrFechahora(Nro As Short, Lba As String, Optional fechaDefecto As Date = Nothing)
        ' Positioning, and any change to the cursor, is left to ClsRep, which receives the cursor
        ' and the panel.
        ClsRep.AgrFechahora(X, Y, spcIzq.Panel1, Nro, Lba, fechaDefecto)
    End Sub

    Public Sub ComboboxUsuarios()
        ' Passes the form's fields, so whether they get set depends on ClsRep.
        ClsRep.ComboboxUsuarios(X, Y, spcIzq.Panel1, cbxUsuarios, lblUsuarios)
    End Sub

    ''' <summary>
    ''' Uses the same 75-pixel layout as the plain user combo.
    ''' </summary>
    Public Sub ComboboxUsuariosTelerik(Optional TodaLaEmpresa As Boolean = False, Optional incluyeNinguno As Boolean = False, Optional usuarioId As Integer = 0)
        If cbxRadUsuarios Is Nothing Then
            lblUsuarios = New Label
            With lblUsuarios
                .Location = New Point(CInt(X), CInt(Y + 25))
                .Text = "Usuario:"
                .Visible = True
            End With
            spcIzq.Panel1.Controls.Add(lblUsuarios)
            Y += 25
            cbxRadUsuarios = New RadDropDownList
            With cbxRadUsuarios
                .FormattingEnabled = True
                .Location = New Point(CInt(X), CInt(Y + 25))
                .Name = "cbxRadUsuarios"
                .Size = New Size(155, 21)
                .TabIndex = 10
                .DisplayMember = "ApeyNom"
                .ValueMember = "id"
                Dim lista As New List(Of usuario)
                ' The optional "(Todas)" entry goes first, so it heads the list.
                If incluyeNinguno Then
                    Dim ninguno As New usuario
                    ninguno.apellido = "(Todas)"
                    lista.Add(ninguno)
                End If
                If TodaLaEmpresa Then
                    ' A positive usuarioId keeps that user even when inactive, so an existing
                    ' selection can still be displayed. Every path sorts by ApeyNom.
                    If usuarioId > 0 Then
                        lista.AddRange(ClsEnumerados.Instancia.lst_Usuario.Where(Function(u) u.activo OrElse u.entidad_id = usuarioId).OrderBy(Function(u) u.ApeyNom).ToList)
                    Else
                        lista.AddRange(ClsEnumerados.Instancia.lst_Usuario.Where(Function(u) u.activo).OrderBy(Function(u) u.ApeyNom).ToList)
                    End If
                ElseIf usuarioId > 0 Then
                    ' On the branch path, the filter runs on the link records and then projects
                    ' each one to its Usuario.
                    lista.AddRange(ClsVariablesSesion.Instancia.Sucursal.lst_UsuarioSucursal.Where(Function(u) u.Usuario.activo OrElse u.usuario_id = usuarioId).OrderBy(Function(u) u.Usuario.ApeyNom).Select(Function(u) u.Usuario).ToList)
                Else
                    lista.AddRange(ClsVariablesSesion.Instancia.Sucursal.lst_UsuarioSucursal.Where(Function(u) u.Usuario.activo).OrderBy(Function(u) u.Usuario.ApeyNom).Select(Function(u) u.Usuario).ToList)
                End If
                .DataSource = lista
                .AutoCompleteMode = AutoCompleteMode.Suggest
                .DropDownListElement.AutoCompleteSuggest = New CustomAutoCompleteSuggestHelper(cbxRadUsuarios.DropDownListElement)
                .DropDownListElement.AutoCompleteSuggest.SuggestMode = SuggestMode.Contains
                .Visible = True
                Y += 50
            End With
            spcIzq.Panel1.Controls.Add(cbxRadUsuarios)
        End If
    End Sub

End Class
