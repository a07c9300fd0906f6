' Builds the filter controls for the report form's left panel on demand, each as a label plus a
' Telerik checked drop-down list of users, salespeople or zones. Each builder checks its own list
' field first and does nothing if the list already exists, so a repeated call adds no duplicate
' control. Placement uses the shared X and Y fields. The label sits at Y+25, Y then grows by 25,
' the list sits at the new Y+25, and Y grows by 80 more, so each block takes 105 pixels before the
' next one starts. Items come from the cached lists in ClsEnumerados or the session's branch, and
' the user lists are sorted by name.
Imports Telerik.ReportViewer.WinForms

Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Rebar


Imports System.DirectoryServices
Imports System.DirectoryServices.ActiveDirectory
Imports Telerik.Reporting
Imports modEntities

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

#Region "Radcheckeddropdowns"

    ''' <summary>
    ''' TodaLaEmpresa chooses the whole-company user list; otherwise the current branch's user links
    ''' are used. A usuarioId above zero picks just that user and skips the activo filter. With
    ''' usuarioId = 0, only active users are loaded. For example, TodaLaEmpresa False and usuarioId
    ''' 7 loads only the branch link whose Usuario_id is 7, even if that user is inactive.
    ''' </summary>
    Public Sub RadCheckUsuariosTelerik(Optional TodaLaEmpresa As Boolean = False, Optional incluyeTodos As Boolean = False, Optional usuarioId As Int32 = 0)

        ' The field doubles as the "already built" flag, so the label and list are created once
        ' per form.
        If radCheckedUsuarios Is Nothing Then

            lblUsuarios = New Label
            With lblUsuarios
                .Location = New Point(X, Y + 25)
                .Text = "Usuario:"
                .Visible = True
            End With
            spcIzq.Panel1.Controls.Add(lblUsuarios)


            ' Worked example: with Y = 100, the label goes at 125, Y becomes 125, and the list
            ' goes at 150.
            Y += 25

            radCheckedUsuarios = New Telerik.WinControls.UI.RadCheckedDropDownList
            With radCheckedUsuarios
                .FormattingEnabled = True
                .Location = New Point(X, Y + 25)
                .Name = "cbxRadUsuarios"
                .Size = New System.Drawing.Size(180, 21)

                .ValueMember = "id"
                .DisplayMember = "ApeyNom"

                ' The check-all item only appears when the caller asks for it.
                If incluyeTodos Then
                    .ShowCheckAllItems = True
                    .CheckedDropDownListElement.CheckAllItem.Text = "Seleccionar Todos"
                End If

                Dim lstUsuario As New List(Of Usuario)
                If TodaLaEmpresa Then
                    If usuarioId > 0 Then
                        lstUsuario.AddRange((From u In ClsEnumerados.Instancia.lst_Usuario Where u.Id = usuarioId).OrderBy(Function(u) u.ApeyNom).ToList())
                    Else
                        lstUsuario.AddRange((From u In ClsEnumerados.Instancia.lst_Usuario Where u.activo).OrderBy(Function(u) u.ApeyNom).ToList())
                    End If

                Else
                    If usuarioId > 0 Then
                        ' Branch links are ordered by their user's name and then projected to the
                        ' Usuario, so the list is bound to users either way.
                        lstUsuario.AddRange((From us In ClsVariablesSesion.Instancia.Sucursal.lst_UsuarioSucursal Where us.Usuario_id = usuarioId).OrderBy(Function(u) u.Usuario.ApeyNom).Select(Function(u) u.Usuario).ToList())
                    Else
                        lstUsuario.AddRange((From us In ClsVariablesSesion.Instancia.Sucursal.lst_UsuarioSucursal Where us.Usuario.activo).OrderBy(Function(u) u.Usuario.ApeyNom).Select(Function(u) u.Usuario).ToList())
                    End If
                End If


                ' Binding uses the "id" value and "ApeyNom" display members set above.
                .DataSource = lstUsuario

                .AutoCompleteMode = AutoCompleteMode.Suggest
                .DropDownListElement.AutoCompleteSuggest = New modFunciones.CustomAutoCompleteSuggestHelper(radCheckedUsuarios.DropDownListElement)
                ' Contains mode matches typed text anywhere in a name, not only at its start.
                .DropDownListElement.AutoCompleteSuggest.SuggestMode = Telerik.WinControls.UI.SuggestMode.Contains
                ' Only the user list sets multi-simple selection; the salesperson and zone lists
                ' keep the control's default.
                .DropDownListElement.SelectionMode = SelectionMode.MultiSimple
                .DropDownSizingMode = Telerik.WinControls.UI.SizingMode.UpDownAndRightBottom
                modFunciones.FuncUtiles.cbxAjustaAnchoLista(radCheckedUsuarios)
                .Visible = True

            End With

            ' After this, Y has grown by 105, so the next builder starts below this list.
            Y += 80
            spcIzq.Panel1.Controls.Add(radCheckedUsuarios)

        End If
    End Sub


    ''' <summary>
    ''' Works like the user builder, but without a usuarioId only active users whose vRoles contains
    ''' "VENDEDOR" are listed. The check ignores case because of ToUpper, so "Admin,Vendedor"
    ''' qualifies. A usuarioId above zero bypasses both the role and activo filters.
    ''' </summary>
    Public Sub RadCheckVendedorTelerik(Optional TodaLaEmpresa As Boolean = False, Optional incluyeTodos As Boolean = False, Optional usuarioId As Int32 = 0)

        If radCheckedVendedores Is Nothing Then

            lblVendedor = New Label
            With lblVendedor
                .Location = New Point(X, Y + 25)
                .Text = "Vendedor:"
                .Visible = True
            End With
            spcIzq.Panel1.Controls.Add(lblVendedor)


            Y += 25

            'CheckBox combo de telerik
            radCheckedVendedores = New Telerik.WinControls.UI.RadCheckedDropDownList
            With radCheckedVendedores
                .FormattingEnabled = True
                .Location = New Point(X, Y + 25)
                .Name = "cbxRadVendedores"
                .Size = New System.Drawing.Size(180, 21)
                .TabIndex = 10

                .DisplayMember = "ApeyNom"
                .ValueMember = "id"

                If incluyeTodos Then
                    .ShowCheckAllItems = True
                    .CheckedDropDownListElement.CheckAllItem.Text = "Seleccionar Todos"
                End If

                Dim lstUsuario As New List(Of Usuario)
                If TodaLaEmpresa Then
                    If usuarioId > 0 Then
                        lstUsuario.AddRange((From u In ClsEnumerados.Instancia.lst_Usuario Where u.Id = usuarioId).OrderBy(Function(u) u.ApeyNom).ToList())
                    Else
                        lstUsuario.AddRange((From u In ClsEnumerados.Instancia.lst_Usuario Where u.activo AndAlso u.vRoles.ToUpper.Contains("VENDEDOR")).OrderBy(Function(u) u.ApeyNom).ToList())
                    End If

                Else
                    If usuarioId > 0 Then
                        lstUsuario.AddRange((From us In ClsVariablesSesion.Instancia.Sucursal.lst_UsuarioSucursal Where us.Usuario_id = usuarioId).OrderBy(Function(u) u.Usuario.ApeyNom).Select(Function(u) u.Usuario).ToList())
                    Else
                        lstUsuario.AddRange((From us In ClsVariablesSesion.Instancia.Sucursal.lst_UsuarioSucursal Where us.Usuario.activo AndAlso us.Usuario.vRoles.ToUpper.Contains("VENDEDOR")).OrderBy(Function(u) u.Usuario.ApeyNom).Select(Function(u) u.Usuario).ToList())
                    End If
                End If


                .DataSource = lstUsuario




                .AutoCompleteMode = AutoCompleteMode.Suggest
                .DropDownListElement.AutoCompleteSuggest = New modFunciones.CustomAutoCompleteSuggestHelper(radCheckedVendedores.DropDownListElement)
                .DropDownListElement.AutoCompleteSuggest.SuggestMode = Telerik.WinControls.UI.SuggestMode.Contains
                modFunciones.FuncUtiles.cbxAjustaAnchoLista(radCheckedVendedores)
                .Visible = True

            End With

            Y += 80
            spcIzq.Panel1.Controls.Add(radCheckedVendedores)
        End If
    End Sub

    ''' <summary>
    ''' Zones are shown by "nombre". Their contents depend on lstIdsVendedor through CargarZona, so
    ''' pass the chosen salesperson ids to restrict the list.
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

            'CheckBox combo de telerik
            radCheckedZonas = New Telerik.WinControls.UI.RadCheckedDropDownList
            With radCheckedZonas
                .FormattingEnabled = True
                .Location = New Point(X, Y + 25)
                .Name = "cbxRadZonas"
                .Size = New System.Drawing.Size(180, 21)
                .TabIndex = 10

                .DisplayMember = "nombre"
                .ValueMember = "id"

                If incluyeTodos Then
                    .ShowCheckAllItems = True
                    .CheckedDropDownListElement.CheckAllItem.Text = "Seleccionar Todos"
                End If

                Dim lstZonas As List(Of Zona) = CargarZona(lstIdsVendedor)

                .DataSource = lstZonas

                .AutoCompleteMode = AutoCompleteMode.Suggest
                .DropDownListElement.AutoCompleteSuggest = New modFunciones.CustomAutoCompleteSuggestHelper(radCheckedZonas.DropDownListElement)

                .DropDownListElement.AutoCompleteSuggest.SuggestMode = Telerik.WinControls.UI.SuggestMode.Contains
                modFunciones.FuncUtiles.cbxAjustaAnchoLista(radCheckedZonas)
                .Visible = True
            End With

            Y += 80
            spcIzq.Panel1.Controls.Add(radCheckedZonas)

        End If
    End Sub

    ''' <summary>
    ''' Returns a new list. A missing or empty id list yields every zone not marked vEsBaja.
    ''' </summary>
    Private Function CargarZona(lstIdsVendedor As List(Of Integer)) As List(Of Zona)
        Dim lstZona As New List(Of Zona)

        If lstIdsVendedor Is Nothing OrElse lstIdsVendedor.Count = 0 Then
            lstZona.AddRange((From z In ClsEnumerados.Instancia.lstZona
                              Where Not z.vEsBaja
                              Select z).ToList())
        Else

            ' A cross join over zones and ids keeps a non-retired zone once for each id equal to
            ' its usuario_id. Ids {3, 5} keep the zones of users 3 and 5, but ids {3, 3} list each
            ' zone of user 3 twice.
            lstZona.AddRange((From z In ClsEnumerados.Instancia.lstZona
                              From i In lstIdsVendedor
                              Where Not z.vEsBaja AndAlso z.usuario_id = i
                              Select z).ToList())
        End If

        ' This is empty when no zone matches, and the drop-down is then bound to no items.
        Return lstZona

    End Function

#End Region

End Class
