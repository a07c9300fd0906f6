' Builds the filter controls on the left panel of a report form: a label plus a Telerik checked
' drop-down list for users, sellers or zones. Each builder runs only while its list field is still
' Nothing, places its label and list at the shared X/Y position in spcIzq.Panel1 and then advances
' Y, so the order of calls sets the order of the controls from top to bottom. User and seller
' lists come from the company-wide list or from the current branch's user links, depending on a
' flag. Zone data comes from CargarZona, which can narrow zones to given seller ids.
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports Telerik.WinControls.UI
Imports modEntities
Imports modFunciones
Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Adds the user filter. Layout: the label goes at Y+25, Y grows by 25, the list goes 25 below
    ''' the label, and then Y grows by 80. For example, with Y = 0 the label sits at 25, the list at
    ''' 50, and Y ends at 105, so the next control's label lands at 130.
    ''' </summary>
    Public Sub RadCheckUsuariosTelerik(Optional TodaLaEmpresa As Boolean = False,
                                        Optional incluyeTodos As Boolean = False,
                                        Optional usuarioId As Integer = 0
                                        )
        ' This guard makes later calls do nothing, including ignoring new arguments, once the list
        ' exists. The label is created only inside it, so it is never duplicated.
        If radCheckedUsuarios Is Nothing Then

            lblUsuarios = New Label
            With lblUsuarios
                .Location = New Point(X, Y + 25)
                .Text = "Usuario:"
                .Visible = True
            End With
            spcIzq.Panel1.Controls.Add(lblUsuarios)

            Y += 25
            radCheckedUsuarios = New Telerik.WinControls.UI.RadCheckedDropDownList
            With radCheckedUsuarios
                .FormattingEnabled = True
                .Location = New Point(X, Y + 25)
                .Name = "cbxRadUsuarios"
                .Size = New Size(180, 21)
                .ValueMember = "id"
                .DisplayMember = "ApeyNom"

                If incluyeTodos Then
                    .ShowCheckAllItems = True
                    ' CheckAllItem has to be cast to RadListDataItem before its caption can be
                    ' set. It only appears when ShowCheckAllItems is on.
                    CType(.CheckedDropDownListElement.CheckAllItem, Telerik.WinControls.UI.RadListDataItem).Text = "Seleccionar Todos"
                End If

                Dim lst_Usuario As New List(Of usuario)
                If TodaLaEmpresa Then

                    ' Only the sign of usuarioId matters. Any positive value replaces the
                    ' active-user filter with a check for a "/reportes" permission through the
                    ' user's groups, and that branch does not filter on activo.
                    If usuarioId > 0 Then
                        lst_Usuario.AddRange(ClsEnumerados.Instancia.lst_Usuario _
                                      .Where(Function(u) u.usr_grupo_xusuario.Any(Function(ug) ug.usr_grupo.usr_permiso_xgrupo.Any(Function(up) up.usr_permiso.valor = "/reportes"))) _
                                      .OrderBy(Function(u) u.ApeyNom).ToList)
                    Else
                        lst_Usuario.AddRange(ClsEnumerados.Instancia.lst_Usuario _
                                      .Where(Function(u) u.activo) _
                                      .OrderBy(Function(u) u.ApeyNom).ToList)
                    End If


                Else

                    ' Branch variant: it filters and orders the branch's user links, then projects
                    ' each link to its Usuario, so the list still holds usuario objects.
                    If usuarioId > 0 Then
                        lst_Usuario.AddRange(ClsVariablesSesion.Instancia.Sucursal.lst_UsuarioSucursal _
                                      .Where(Function(us) us.Usuario.usr_grupo_xusuario.Any(Function(ug) ug.usr_grupo.usr_permiso_xgrupo.Any(Function(up) up.usr_permiso.valor = "/reportes"))) _
                                      .OrderBy(Function(us) us.Usuario.ApeyNom) _
                                      .Select(Function(u) u.Usuario) _
                                      .ToList)
                    Else
                        lst_Usuario.AddRange(ClsVariablesSesion.Instancia.Sucursal.lst_UsuarioSucursal _
                                              .Where(Function(u) u.Usuario.activo) _
                                              .OrderBy(Function(u) u.Usuario.ApeyNom) _
                                              .Select(Function(u) u.Usuario) _
                                              .ToList)
                    End If

                End If


                ' DisplayMember and ValueMember are already set when the data source is bound.
                ' Checked values are therefore user ids and the text shown is ApeyNom.
                .DataSource = lst_Usuario

                .AutoCompleteMode = AutoCompleteMode.Suggest
                ' The suggest helper is built from this same list's DropDownListElement, so it can
                ' only be attached after the list exists. The Contains mode matches typed text
                ' anywhere in the name, not just at the start.
                .DropDownListElement.AutoCompleteSuggest = New CustomAutoCompleteSuggestHelper(radCheckedUsuarios.DropDownListElement)
                .DropDownListElement.AutoCompleteSuggest.SuggestMode = Telerik.WinControls.UI.SuggestMode.Contains
                ' Of the three builders, only the user list sets MultiSimple selection on its
                ' drop-down element.
                .DropDownListElement.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
                .DropDownSizingMode = SizingMode.UpDownAndRightBottom
                ' The width adjustment is called after the data source and settings are in place.
                FuncUtiles.cbxAjustaAnchoLista(radCheckedUsuarios)
                .Visible = True
            End With
            Y += 80
            spcIzq.Panel1.Controls.Add(radCheckedUsuarios)
        End If
    End Sub


    ''' <summary>
    ''' Adds the seller filter with the same layout and Y steps as the user filter. The difference
    ''' is the default filter, which also requires the role text to contain VENDEDOR.
    ''' </summary>
    Public Sub RadCheckVendedorTelerik(Optional TodaLaEmpresa As Boolean = False,
                                       Optional incluyeTodos As Boolean = False,
                                       Optional usuarioId As Integer = 0)
        If radCheckedVendedores Is Nothing Then


            lblVendedor = New Label
            With lblVendedor
                .Location = New Point(X, Y + 25)
                .Text = "Vendedor:"
                .Visible = True
            End With
            spcIzq.Panel1.Controls.Add(lblVendedor)

            Y += 25
            radCheckedVendedores = New Telerik.WinControls.UI.RadCheckedDropDownList
            With radCheckedVendedores
                .FormattingEnabled = True
                .Location = New Point(X, Y + 25)
                .Name = "cbxRadVendedores"
                .Size = New Size(180, 21)
                .TabIndex = 10
                .DisplayMember = "ApeyNom"
                .ValueMember = "id"

                If incluyeTodos Then
                    .ShowCheckAllItems = True
                    CType(.CheckedDropDownListElement.CheckAllItem, Telerik.WinControls.UI.RadListDataItem).Text = "Seleccionar Todos"
                End If

                Dim lst_Usuario As New List(Of usuario)
                If TodaLaEmpresa Then

                    ' With a positive usuarioId, the list holds every user with the "/reportes"
                    ' permission, whatever their role or active flag.
                    If usuarioId > 0 Then
                        lst_Usuario.AddRange(ClsEnumerados.Instancia.lst_Usuario _
                                      .Where(Function(u) u.usr_grupo_xusuario.Any(Function(ug) ug.usr_grupo.usr_permiso_xgrupo.Any(Function(up) up.usr_permiso.valor = "/reportes"))) _
                                      .OrderBy(Function(u) u.ApeyNom).ToList)
                    Else
                        ' ToUpper makes the role match case-insensitive, so "Vendedor" matches.
                        ' Contains accepts any role string that includes the word.
                        lst_Usuario.AddRange(ClsEnumerados.Instancia.lst_Usuario _
                                      .Where(Function(u) u.activo AndAlso u.vRoles.ToUpper.Contains("VENDEDOR")) _
                                      .OrderBy(Function(u) u.ApeyNom).ToList)
                    End If

                Else

                    If usuarioId > 0 Then
                        lst_Usuario.AddRange(ClsVariablesSesion.Instancia.Sucursal.lst_UsuarioSucursal _
                                      .Where(Function(us) us.Usuario.usr_grupo_xusuario.Any(Function(ug) ug.usr_grupo.usr_permiso_xgrupo.Any(Function(up) up.usr_permiso.valor = "/reportes"))) _
                                      .OrderBy(Function(us) us.Usuario.ApeyNom) _
                                      .Select(Function(u) u.Usuario) _
                                      .ToList)
                    Else
                        ' Branch variant of the active-seller filter. Ordering happens on the link
                        ' before projecting to Usuario.
                        lst_Usuario.AddRange(ClsVariablesSesion.Instancia.Sucursal.lst_UsuarioSucursal _
                                              .Where(Function(u) u.Usuario.activo AndAlso u.Usuario.vRoles.ToUpper.Contains("VENDEDOR")) _
                                              .OrderBy(Function(u) u.Usuario.ApeyNom) _
                                              .Select(Function(u) u.Usuario) _
                                              .ToList)
                    End If

                End If


                .DataSource = lst_Usuario

                .AutoCompleteMode = AutoCompleteMode.Suggest
                .DropDownListElement.AutoCompleteSuggest = New CustomAutoCompleteSuggestHelper(radCheckedVendedores.DropDownListElement)
                .DropDownListElement.AutoCompleteSuggest.SuggestMode = Telerik.WinControls.UI.SuggestMode.Contains

                FuncUtiles.cbxAjustaAnchoLista(radCheckedVendedores)
                .Visible = True

            End With
            Y += 80
            spcIzq.Panel1.Controls.Add(radCheckedVendedores)
        End If

    End Sub

    ''' <summary>
    ''' Adds the zone filter. An empty or Nothing lstIdsVendedor shows all active zones, and a
    ''' non-empty one keeps only zones owned by those sellers.
    ''' </summary>
    Public Sub RadCheckZonaTelerik(Optional incluyeTodos As Boolean = False, Optional lstIdsVendedor As List(Of Integer) = Nothing)
        If radCheckedZonas Is Nothing Then

            lblZona = New Label
            With lblZona
                .Location = New Point(X, Y + 25)
                .Text = "Zonas:"
                .Visible = True
            End With
            spcIzq.Panel1.Controls.Add(lblZona)

            Y += 25
            radCheckedZonas = New Telerik.WinControls.UI.RadCheckedDropDownList
            With radCheckedZonas
                .FormattingEnabled = True
                .Location = New Point(X, Y + 25)
                .Name = "cbxRadZonas"
                .Size = New Size(180, 21)
                .TabIndex = 10
                .DisplayMember = "nombre"
                .ValueMember = "id"

                If incluyeTodos Then
                    .ShowCheckAllItems = True
                    CType(.CheckedDropDownListElement.CheckAllItem, Telerik.WinControls.UI.RadListDataItem).Text = "Seleccionar Todos"
                End If

                ' Zones are shown by nombre, and checked values are zone ids.
                .DataSource = CargarZona(lstIdsVendedor)

                .AutoCompleteMode = AutoCompleteMode.Suggest
                .DropDownListElement.AutoCompleteSuggest = New CustomAutoCompleteSuggestHelper(radCheckedZonas.DropDownListElement)
                .DropDownListElement.AutoCompleteSuggest.SuggestMode = Telerik.WinControls.UI.SuggestMode.Contains

                FuncUtiles.cbxAjustaAnchoLista(radCheckedZonas)
                .Visible = True

            End With
            Y += 80
            spcIzq.Panel1.Controls.Add(radCheckedZonas)
        End If
    End Sub

    ''' <summary>
    ''' Returns a new list each call, keeping the order of ClsEnumerados.Instancia.lstZona and
    ''' excluding zones marked vEsBaja.
    ''' </summary>
    Private Function CargarZona(lstIdsVendedor As List(Of Integer)) As List(Of zona)
        Dim lst As New List(Of zona)
        ' Nothing and an empty list are treated the same way, meaning no seller restriction.
        If lstIdsVendedor Is Nothing OrElse lstIdsVendedor.Count = 0 Then
            lst.AddRange(ClsEnumerados.Instancia.lstZona _
                                                .Where(Function(z) Not z.vEsBaja) _
                                                .Select(Function(z) z) _
                                                .ToList)
        Else
            ' This pairs every zone with every given id and keeps the pairs where the zone's
            ' usuario_id equals the id. For example, with ids {3, 7}, an active zone owned by 7 is
            ' kept and one owned by 5 is dropped. If the same id appears twice in the input, the
            ' matching zone appears twice.
            lst.AddRange(ClsEnumerados.Instancia.lstZona _
                                        .SelectMany(Function(z) lstIdsVendedor, Function(z, i) New With {z, i}) _
                                        .Where(Function(a) Not a.z.vEsBaja AndAlso a.z.usuario_id = a.i) _
                                        .Select(Function(a) a.z) _
                                        .ToList)

        End If

        ' The caller binds this list directly as the drop-down's DataSource.
        Return lst
    End Function


End Class
