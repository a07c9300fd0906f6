' Builds a report form's parameter panel at run time. Each method creates labels, combos, date
' pickers or drop-down lists, adds them to the first panel of spcIzq, places each at the shared X,
' Y cursor and then moves Y down so the next control lands below it. Every method reads and
' advances the same Y, so the order in which a report calls them sets the vertical layout. The
' combo builders first check their field for Nothing, so a repeated call does not add duplicate
' controls. Date-time fields and the plain user combo are handed to ClsRep along with the cursor
' and the panel.
Imports modEntities
Imports modFunciones
Imports modRecursos
Imports modEstilos
Imports UC_FechaAmigable
Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting
Imports Telerik
Imports Telerik.WinControls
Partial Class FrmReportes
    Inherits System.Windows.Forms.Form


#Region "Parametros"
    ''' <summary>
    ''' The label and combo are created only on the first call. Later calls skip creation and just
    ''' rebind the combo to the new list.
    ''' </summary>
    Protected Sub AgrComboboxCajas(ByVal lstCaja As List(Of modEntities.caja))
        If cbxCajas Is Nothing Then

            lblCaja = New Label

            With lblCaja
                .Location = New Point(X, Y)
                .Text = "Caja:"
                .Visible = True
                ' Y moves by the label's own height plus its bottom margin rather than by a fixed
                ' step, so the combo sits directly under the label.
                Y += .Height + .Margin.Bottom
            End With

            spcIzq.Panel1.Controls.Add(lblCaja)

            cbxCajas = New ComboBox

            With cbxCajas
                .FormattingEnabled = True
                .Location = New System.Drawing.Point(X, Y)
                .Name = "cbxCajas"

                .Size = New System.Drawing.Size(155, 21)
                .TabIndex = 10

                ' DropDownList style blocks free text, so the selected value always comes from an
                ' item in the bound list.
                .DropDownStyle = ComboBoxStyle.DropDownList

                ' These must match property names on the bound caja items: nombre is shown and id
                ' becomes SelectedValue.
                .DisplayMember = "nombre"
                .ValueMember = "id"
                .Visible = True
                Y += .Height + .Margin.Bottom
            End With

            spcIzq.Panel1.Controls.Add(cbxCajas)

        End If

        ' This runs on every call, including the first, so the combo always shows the most
        ' recently passed list.
        If Not cbxCajas Is Nothing Then cbxCajas.DataSource = lstCaja

    End Sub

    ''' <summary>
    ''' Adds a label and a UcFechaAmigable and returns the picker so the caller can read it. The
    ''' label is placed before Y moves, so with Y = 0 the label is at 0, the picker at 25, and the
    ''' next control at 125. Nro becomes the suffix of both control names, so it should differ
    ''' between calls.
    ''' </summary>
    Protected Function AgrFechaAmigable(ByVal Nro As Short, ByVal Lba As String, Optional ByVal formato As DateTimePickerFormat = DateTimePickerFormat.Short, Optional ByVal formatoPersonalizado As String = "") As UcFechaAmigable

        'Funcion Amigable

        Dim lbl As New Label
        lbl.Location = New Point(X, Y)

        With lbl
            Y += 25
            .Size = New System.Drawing.Size(100, 20)
            .Name = "Titulo" & Nro
            .Text = Lba
            .AutoSize = True
        End With

        spcIzq.Panel1.Controls.Add(lbl)

        Dim fe As New UcFechaAmigable
        fe.Location = New Point(X, Y)

        With fe
            .Name = "FechaAmigable" & Nro
            .Combo.Size = New System.Drawing.Size(104, 20)
            cbxAjustaAncho(.Combo)
            .setOrientacion(True)
            .SetDefecto("Hoy")


            ' A non-blank custom format wins. Otherwise the pattern is day/month/year with 24-hour
            ' hours and minutes, and formato is passed in both cases.
            If Not String.IsNullOrWhiteSpace(formatoPersonalizado) Then
                .setFormat(formato, formatoPersonalizado)
            Else
                .setFormat(formato, "dd/MM/yyyy HH:mm")
            End If

            ' The picker gets 100 pixels of height, far more than the 25 or 50 used by the combos.
            Y += 100

        End With

        spcIzq.Panel1.Controls.Add(fe)

        Return fe

    End Function

    Protected Sub AgrComboboxUsuariosEmpresa()
        ' This overload starts from the full list in ClsEnumerados.Instancia.lst_Usuario. The
        ' overload below narrows it.
        AgrComboboxUsuariosEmpresa(ClsEnumerados.Instancia.lst_Usuario)
    End Sub

    ''' <summary>
    ''' Unlike the Caja combo, nothing is rebound once the combo exists, so a different list passed
    ''' on a later call is ignored.
    ''' </summary>
    Protected Sub AgrComboboxUsuariosEmpresa(ByVal lstUsuario As List(Of usuario))
        If cbxUsuarios Is Nothing Then

            lblUsuarios = New Label

            With lblUsuarios
                ' The label sits 25 below Y, then Y moves 25 and the combo sits 25 below that.
                ' Starting at Y = 100, the label is at 125, the combo at 150, and the next control
                ' at 175.
                .Location = New Point(X, Y + 25)
                .Text = "Usuario:"
                .Visible = True
            End With

            spcIzq.Panel1.Controls.Add(lblUsuarios)
            Y += 25
            cbxUsuarios = New ComboBox

            With cbxUsuarios
                .FormattingEnabled = True
                .Location = New System.Drawing.Point(X, Y + 25)
                .Name = "cbxUsuarios"

                .Size = New System.Drawing.Size(155, 21)
                .TabIndex = 10

                .DropDownStyle = ComboBoxStyle.DropDownList

                .DisplayMember = "ApeyNom"
                .ValueMember = "id"

                ' Keeps only active users whose entidad_id matches a usuario_id in the current
                ' branch's user list. A user listed twice for the branch would appear twice.
                ' ToList binds a fixed snapshot.
                .DataSource = (From u In lstUsuario
                               Join us In ClsVariablesSesion.Instancia.Sucursal.lst_UsuarioSucursal
                                   On u.entidad_id Equals us.usuario_id
                               Where u.activo
                               Select u).ToList

                .Visible = True
                Y += 50
            End With

            spcIzq.Panel1.Controls.Add(cbxUsuarios)

        End If
    End Sub

    ''' <summary>
    ''' Adds a filter checkbox and a provider drop-down below it. With Y = 200, the checkbox sits at
    ''' 200, the list at 225, and the next control at 275.
    ''' </summary>
    Public Sub cbxProveedoresTelerik(Optional ByVal SoloCatalogo As Boolean = False, _
                                    Optional ByVal DisplayMember As String = "razon_social")

        If cbxRadProveedores Is Nothing Then
            chkProveedor = New System.Windows.Forms.CheckBox()
            With chkProveedor
                .Location = New System.Drawing.Point(X, Y)
                .Size = New System.Drawing.Size(100, 20)
                .Name = "chkProveedor"
                .Text = "¿Filtrar por Proveedor?"
                .AutoSize = True
            End With

            spcIzq.Panel1.Controls.Add(chkProveedor)
            Y += 25

            cbxRadProveedores = New Telerik.WinControls.UI.RadDropDownList

            With cbxRadProveedores
                .FormattingEnabled = True
                .Location = New System.Drawing.Point(X, Y)
                .Name = "cbxRadProveedores"
                .Size = New System.Drawing.Size(155, 21)
                .TabIndex = 10
                .DisplayMember = DisplayMember
                .ValueMember = "id"
                ' The provider list is loaded through FillListConRestricciones using the
                ' connection from Cls.getConn, once, when the control is first built.
                .DataSource = modEntities.proveedor.FillListConRestricciones(Cls.getConn)
                .AutoCompleteMode = AutoCompleteMode.Suggest
                ' The default suggest helper is replaced first. The Contains mode on the next line
                ' is set on this new helper, so typed text matches anywhere in the display text.
                .DropDownListElement.AutoCompleteSuggest = New CustomAutoCompleteSuggestHelper(cbxRadProveedores.DropDownListElement)
                .DropDownListElement.AutoCompleteSuggest.SuggestMode = Telerik.WinControls.UI.SuggestMode.Contains

                .Visible = True
                Y += 50

            End With

            spcIzq.Panel1.Controls.Add(cbxRadProveedores)
            ' The checkbox is ticked only after the drop-down is on the panel, so the filter
            ' starts switched on.
            chkProveedor.Checked = True

        End If

    End Sub

    ''' <summary>
    ''' Agrega un Label y un DateTimePicker al sericio de fechahora, teniendo en cuenta la ubicación
    ''' </summary>
    ''' <param name="Nro">Numero Consecutivo</param>
    ''' <param name="Lba">Texto del Label</param>
    ''' <remarks></remarks>
    Protected Sub AgrFechahora(ByVal Nro As Short, _
                              ByVal Lba As String, _
                              Optional ByVal fechaDefecto As DateTime = nothing)

        ' If fechaDefecto is omitted, it arrives as DateTime's default value.
        ClsRep.AgrFechahora(X, Y, spcIzq.Panel1, Nro, Lba, fechaDefecto)
    End Sub

#End Region

    ''' <summary>
    ''' Agrega un combo de usuarios a la derecha de la LVW, tomando la ubicaición de un panel
    ''' </summary>
    Public Sub ComboboxUsuarios()

        ' Passes the same cbxUsuarios and lblUsuarios fields that AgrComboboxUsuariosEmpresa
        ' fills.
        ClsRep.ComboboxUsuarios(X, Y, spcIzq.Panel1, cbxUsuarios, lblUsuarios)
    End Sub


    ''' <param name="usuarioId">Si el usuario Id > 0, filtra los usuarios que son superes de éste</param>
    Public Sub ComboboxUsuariosTelerik(Optional ByVal TodaLaEmpresa As Boolean = False, Optional ByVal incluyeNinguno As Boolean = False, Optional ByVal usuarioId As Integer = 0)

        ' The control is built only on the first call. lblUsuarios is shared with the other user
        ' combos, so building both leaves two labels on the panel with the field pointing at the
        ' newest one.
        If cbxRadUsuarios Is Nothing Then

            lblUsuarios = New Label

            With lblUsuarios
                .Location = New Point(X, Y + 25)
                .Text = "Usuario:"
                .Visible = True
            End With

            spcIzq.Panel1.Controls.Add(lblUsuarios)
            Y += 25
            cbxRadUsuarios = New Telerik.WinControls.UI.RadDropDownList

            With cbxRadUsuarios
                .FormattingEnabled = True
                ' Layout matches the other user combo. Starting at Y = 100, the label is at 125,
                ' the combo at 150, and the next control at 175.
                .Location = New System.Drawing.Point(X, Y + 25)
                .Name = "cbxRadUsuarios"

                .Size = New System.Drawing.Size(155, 21)
                .TabIndex = 10

                .DisplayMember = "ApeyNom"
                .ValueMember = "id"
                Dim lstUsuario As New List(Of usuario)
                ' The placeholder is added before any real users, so it stays first while the
                ' users after it are sorted by ApeyNom.
                If incluyeNinguno Then Dim u As New usuario With {.apellido = "(Todas)"} : lstUsuario.Add(u)

                ' TodaLaEmpresa chooses the company-wide list over the current branch's list. With
                ' usuarioId > 0, only ids at or above it are kept, including inactive users; for
                ' example, 5 keeps 5, 6 and above. Otherwise only active users are kept.
                If TodaLaEmpresa Then
                    If usuarioId > 0 Then
                        lstUsuario.AddRange((From us In ClsEnumerados.Instancia.lst_Usuario
                        Where us.id >= usuarioId
                        Order By us.ApeyNom
                        Select us).ToList)

                    Else
                        lstUsuario.AddRange((From us In ClsEnumerados.Instancia.lst_Usuario
                        Where us.activo
                        Order By us.ApeyNom
                        Select us).ToList)
                    End If
                Else
                    If usuarioId > 0 Then
                        lstUsuario.AddRange((From us In ClsVariablesSesion.Instancia.Sucursal.lst_UsuarioSucursal
                                                      Where us.usuario_id >= usuarioId
                                                      Order By us.Usuario.ApeyNom
                                                      Select us.Usuario).ToList)
                    Else
                        lstUsuario.AddRange((From us In ClsVariablesSesion.Instancia.Sucursal.lst_UsuarioSucursal
                                                             Where us.Usuario.activo
                                                             Order By us.Usuario.ApeyNom
                                                             Select us.Usuario).ToList)
                    End If
                End If

                ' The data source is assigned only after the list is fully built, so the control
                ' binds the finished list, placeholder included.
                .DataSource = lstUsuario
                .AutoCompleteMode = AutoCompleteMode.Suggest
                .DropDownListElement.AutoCompleteSuggest = New CustomAutoCompleteSuggestHelper(cbxRadUsuarios.DropDownListElement)
                .DropDownListElement.AutoCompleteSuggest.SuggestMode = Telerik.WinControls.UI.SuggestMode.Contains
                .Visible = True
                Y += 50
            End With

            spcIzq.Panel1.Controls.Add(cbxRadUsuarios)

        End If
    End Sub

End Class
