Imports modReportes
Imports Telerik.WinControls.UI

Namespace Global.modEntities

    ''' <summary>
    ''' Adds the filter controls of a report to the filter panel of FrmReportes, each under its label
    ''' at the form's X/Y (moving Y down past it), and reads them back by name.
    ''' </summary>
    Public Class ClsReportes

        Private ReadOnly _Form As FrmReportes

        Public Sub New()
        End Sub

        Public Sub New(ByVal Form As FrmReportes)
            _Form = Form
        End Sub

        ''' <summary>Adds the label Lba at X/Y and the control below it; Y ends below the control.</summary>
        Private Shared Function Agregar(Of T As Control)(ByRef X As Integer, ByRef Y As Integer, ByVal Panel As Control, ByVal Lba As String, ByVal Nro As Integer, ByVal Ctl As T) As T
            If Lba <> "" Then
                Panel.Controls.Add(New Label With {.Name = "Titulo" & Nro, .Text = Lba, .AutoSize = True, .Location = New Point(X, Y)})
                Y += 20
            End If
            Ctl.Location = New Point(X, Y)
            If Ctl.Width < 155 Then Ctl.Width = 155
            Panel.Controls.Add(Ctl)
            Y += Ctl.Height + 10
            Return Ctl
        End Function

        Private Shared Function Picker(ByVal Nombre As String, ByVal Formato As String, ByVal Fecha As Date) As DateTimePicker
            Return New DateTimePicker With {.Name = Nombre, .Format = DateTimePickerFormat.Custom, .CustomFormat = Formato,
                                            .Value = If(Fecha = Date.MinValue, ClsVariablesSesion.Instancia.FechaHoy, Fecha)}
        End Function

        Public Sub AgrFecha(ByRef X As Integer, ByRef Y As Integer, ByVal Panel As Control, ByVal Nro As Integer, ByVal Lba As String, Optional ByVal fechaDefecto As Date = Nothing)
            Agregar(X, Y, Panel, Lba, Nro, Picker("Fecha" & Nro, "dd/MM/yyyy", fechaDefecto))
        End Sub

        Public Sub AgrFechahora(ByRef X As Integer, ByRef Y As Integer, ByVal Panel As Control, ByVal Nro As Integer, ByVal Lba As String, Optional ByVal fechaDefecto As Date = Nothing)
            Agregar(X, Y, Panel, Lba, Nro, Picker("Fecha" & Nro, "dd/MM/yyyy HH:mm", If(fechaDefecto = Date.MinValue, ClsVariablesSesion.Instancia.FechaHora, fechaDefecto)))
        End Sub

        Public Sub AgrFechaMes(ByRef X As Integer, ByRef Y As Integer, ByVal Panel As Control, ByVal Nro As Integer, ByVal Lba As String, Optional ByVal fechaDefecto As Date = Nothing)
            Agregar(X, Y, Panel, Lba, Nro, Picker("Fecha" & Nro, "MM/yyyy", fechaDefecto))
        End Sub

        ''' <summary>A year picker, named "AgrFechaAnio" as CargarFecha1Fecha2 reads it.</summary>
        Public Sub AgrFechaAnio(ByRef X As Integer, ByRef Y As Integer, ByVal Panel As Control, ByVal Nro As Integer, ByVal Lba As String, ByVal fechaDefecto As Date)
            Dim P = Picker("AgrFechaAnio", "yyyy", fechaDefecto)
            P.ShowUpDown = True
            Agregar(X, Y, Panel, Lba, Nro, P)
        End Sub

        ''' <summary>A text box named txtNUMERO{Nro} for a number, else txtTEXTO{Nro}.</summary>
        Public Function AgregarTexto(ByRef X As Integer, ByRef Y As Integer, ByVal Panel As Control, ByVal Nro As Integer, ByVal textoLabel As String,
                                     ByVal esNumero As Boolean, Optional ByVal valorDefecto As String = "") As TextBox
            Dim Txt As New TextBox With {.Name = If(esNumero, "txtNUMERO", "txtTEXTO") & Nro, .Text = valorDefecto}
            If esNumero Then Txt.TextAlign = HorizontalAlignment.Right
            Return Agregar(X, Y, Panel, textoLabel, Nro, Txt)
        End Function

        ''' <summary>A checked list named Nombre{Nro} of the items of Lista, all checked when Marcados.</summary>
        Public Function AgregarCheckedListBox(ByRef X As Integer, ByRef Y As Integer, ByVal Panel As Control, ByVal Nro As Integer, ByVal Nombre As String, ByVal Lba As String,
                                              ByVal DisplayMember As String, ByVal ValueMember As String, ByVal Lista As IEnumerable, ByVal Marcados As Boolean) As CheckedListBox
            Dim Clb As New CheckedListBox With {.Name = Nombre & Nro, .CheckOnClick = True, .DisplayMember = DisplayMember, .ValueMember = ValueMember, .Height = 100}
            For Each Item In Lista
                Clb.Items.Add(Item, Marcados)
            Next
            Return Agregar(X, Y, Panel, Lba, Nro, Clb)
        End Function

        ''' <summary>The checked list clbClienteCat{Nro} of the client categories the user works with.</summary>
        Public Function ListaCategoriasCliente(ByRef X As Integer, ByRef Y As Integer, ByVal Panel As Control, ByVal Nro As Integer, Optional ByVal Lba As String = "Categorías de Cliente:",
                                               Optional ByVal Marcadas As Boolean = False, Optional ByVal DelUsuario As Boolean = False) As CheckedListBox
            Dim Lista = If(DelUsuario, ClsVariablesSesion.Instancia.Usuario.vLstClienteCategoria, ClsEnumerados.Instancia.lstClienteCategoria)
            Return AgregarCheckedListBox(X, Y, Panel, Nro, "clbClienteCat", Lba, "categoria", "id", Lista, Marcadas)
        End Function

        Private Shared Function Provincias(ByVal Todas As Boolean) As List(Of provincia)
            Dim Lista = Mapeo.Consultar(Of provincia)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM provincia ORDER BY nombre")
            If Todas Then Lista.Insert(0, New provincia With {.nombre = "(TODAS)"})
            Return Lista
        End Function

        ''' <summary>The drop-down cbxProvincia{Nro} of the provinces, with provinciaId chosen.</summary>
        Public Function ComboProvincia(ByRef X As Integer, ByRef Y As Integer, ByVal Panel As Control, ByVal Nro As Integer, ByVal Lba As String, ByVal provinciaId As Integer,
                                       Optional ByVal IncluirTodas As Boolean = False) As RadDropDownList
            Dim Cbx As New RadDropDownList With {.Name = "cbxProvincia" & Nro, .DisplayMember = "nombre", .ValueMember = "id"}
            Cbx.DataSource = Provincias(IncluirTodas)
            Cbx.SelectedValue = provinciaId
            Return Agregar(X, Y, Panel, Lba, Nro, Cbx)
        End Function

        ''' <summary>The checked drop-down cbxProvincia{Nro} of the provinces, with provinciaId (or all, when Todas) checked.</summary>
        Public Function CheckComboProvincia(ByRef X As Integer, ByRef Y As Integer, ByVal Panel As Control, ByVal Nro As Integer, ByVal Lba As String, ByVal provinciaId As Integer,
                                            ByVal MostrarTodas As Boolean, ByVal Todas As Boolean) As RadCheckedDropDownList
            Dim Cbx As New RadCheckedDropDownList With {.Name = "cbxProvincia" & Nro, .DisplayMember = "nombre", .ValueMember = "id", .Height = 100}
            Cbx.DataSource = Provincias(False)
            Cbx.ShowCheckAllItems = MostrarTodas
            For Each Item In Cbx.Items.OfType(Of RadCheckedListDataItem)()
                If Item IsNot Cbx.CheckedDropDownListElement.CheckAllItem Then Item.Checked = Todas OrElse CInt(Item.Value) = provinciaId
            Next
            Return Agregar(X, Y, Panel, Lba, Nro, Cbx)
        End Function

        ''' <summary>The values of the checked items, separated by commas.</summary>
        Public Function ObtenerSeleccionadosComoTexto(ByVal Cbx As RadCheckedDropDownList) As String
            Return String.Join(",", Cbx.CheckedItems.Select(Function(i) Convert.ToString(i.Value)))
        End Function

        ''' <summary>The combo cbxSucursal{Nro} of the company's branches, with sucursalId (0: the session's, or "(TODAS)") chosen.</summary>
        Public Function ComboSucursal(ByRef X As Integer, ByRef Y As Integer, ByVal Panel As Control, ByVal Nro As Integer, ByVal Lba As String, ByVal sucursalId As Integer,
                                      ByVal IncluirTodas As Boolean) As ComboBox
            Dim Cbx As New ComboBox With {.Name = "cbxSucursal" & Nro, .DropDownStyle = ComboBoxStyle.DropDownList}
            Agregar(X, Y, Panel, Lba, Nro, Cbx)
            sucursal.SetComboBox(Cbx, False, IncluirTodas, True)
            Cbx.SelectedValue = If(sucursalId = 0 AndAlso Not IncluirTodas, ClsVariablesSesion.Instancia.Sucursal.id, sucursalId)
            Return Cbx
        End Function

        ''' <summary>The combo cbxLogico{Nro} of SI (True) and NO (False), and TextoAmbos (Nothing) when ConAmbos; its SelectedValue is a Boolean?.</summary>
        Public Function ComboLogico(ByRef X As Integer, ByRef Y As Integer, ByVal Panel As Control, ByVal Nro As Integer, ByVal Lba As String, ByVal ConAmbos As Boolean,
                                    ByVal Visible As Boolean, ByVal TextoAmbos As String, ByVal AmbosPorDefecto As Boolean) As ComboBox
            Dim Opciones As New List(Of KeyValuePair(Of String, Boolean?)) From {New KeyValuePair(Of String, Boolean?)("SI", True), New KeyValuePair(Of String, Boolean?)("NO", False)}
            If ConAmbos Then Opciones.Add(New KeyValuePair(Of String, Boolean?)(TextoAmbos, Nothing))
            Dim Cbx As New ComboBox With {.Name = "cbxLogico" & Nro, .DropDownStyle = ComboBoxStyle.DropDownList, .DisplayMember = "Key", .ValueMember = "Value"}
            Agregar(X, Y, Panel, Lba, Nro, Cbx)
            Cbx.DataSource = Opciones
            Cbx.SelectedIndex = If(ConAmbos AndAlso AmbosPorDefecto, Opciones.Count - 1, 0)
            Cbx.Visible = Visible
            Return Cbx
        End Function

        ''' <summary>The combo cbxCadena{Nro} of the texts of Lista, with valorDefecto chosen.</summary>
        Public Function ComboCadena(ByRef X As Integer, ByRef Y As Integer, ByVal Panel As Control, ByVal Nro As Integer, ByVal Lba As String, ByVal Lista As List(Of modFunciones.FuncUtiles.datoCadena),
                                    ByVal valorDefecto As String, ByVal Visible As Boolean, Optional ByVal ConTodos As Boolean = False) As ComboBox
            Dim Cbx As New ComboBox With {.Name = "cbxCadena" & Nro, .DropDownStyle = ComboBoxStyle.DropDownList, .DisplayMember = "valor", .ValueMember = "id"}
            Agregar(X, Y, Panel, Lba, Nro, Cbx)
            Cbx.DataSource = Lista
            Cbx.SelectedValue = valorDefecto
            Cbx.Visible = Visible
            Return Cbx
        End Function

        ''' <summary>The users of the company or of the session's branch, active only unless usuarioId > 0, with an empty one first when asked.</summary>
        Private Shared Function Usuarios(ByVal TodaLaEmpresa As Boolean, ByVal IncluyeNinguno As Boolean, ByVal usuarioId As Integer) As List(Of usuario)
            Dim Lista = If(TodaLaEmpresa, ClsEnumerados.Instancia.lst_Usuario,
                           ClsVariablesSesion.Instancia.Sucursal.lst_UsuarioSucursal.Select(Function(us) us.Usuario).ToList)
            Lista = Lista.Where(Function(u) If(usuarioId > 0, u.id >= usuarioId, u.activo)).OrderBy(Function(u) u.ApeyNom).ToList
            If IncluyeNinguno Then Lista.Insert(0, New usuario)
            Return Lista
        End Function

        ''' <summary>The drop-down cbxRadUsuarios{Nro} of the users, by ApeyNom and id.</summary>
        Public Function ComboboxUsuarioTelerik(ByRef X As Integer, ByRef Y As Integer, ByVal Panel As Control, ByVal Nro As Integer, ByVal Lba As String,
                                               ByVal TodaLaEmpresa As Boolean, ByVal IncluyeNinguno As Boolean, ByVal usuarioId As Integer) As RadDropDownList
            Dim Cbx As New RadDropDownList With {.Name = "cbxRadUsuarios" & Nro, .DisplayMember = "ApeyNom", .ValueMember = "id"}
            Cbx.DataSource = Usuarios(TodaLaEmpresa, IncluyeNinguno, usuarioId)
            Return Agregar(X, Y, Panel, Lba, Nro, Cbx)
        End Function

        ''' <summary>The label and combo of the active users of the session's branch, created once into the form's own fields.</summary>
        Public Sub ComboboxUsuarios(ByRef X As Integer, ByRef Y As Integer, ByVal Panel As Control, ByRef cbxUsuarios As ComboBox, ByRef lblUsuarios As Label)
            If cbxUsuarios IsNot Nothing Then Return
            cbxUsuarios = UsuariosEn(X, Y, Panel, "cbxUsuarios", "Usuario:", Usuarios(False, False, 0), lblUsuarios)
        End Sub

        ''' <summary>The label and combo of the active sellers, created once into the form's own fields, with "(TODOS)" first when asked.</summary>
        Public Function ComboboxVendedores(ByRef X As Integer, ByRef Y As Integer, ByVal Panel As Control, ByVal cbxUsuarios As ComboBox, ByRef lblVendedor As Label, ByVal IncluirTodos As Boolean) As ComboBox
            If cbxUsuarios IsNot Nothing Then Return cbxUsuarios
            Dim Lista = ClsEnumerados.Instancia.lstVendedor.OrderBy(Function(u) u.ApeyNom).ToList
            If IncluirTodos Then Lista.Insert(0, New usuario With {.apellido = "(TODOS)"})
            Return UsuariosEn(X, Y, Panel, "cbxVendedores", "Vendedor:", Lista, lblVendedor)
        End Function

        Private Shared Function UsuariosEn(ByRef X As Integer, ByRef Y As Integer, ByVal Panel As Control, ByVal Nombre As String, ByVal Lba As String, ByVal Lista As List(Of usuario), ByRef Lbl As Label) As ComboBox
            Lbl = New Label With {.Text = Lba, .AutoSize = True, .Location = New Point(X, Y)}
            Panel.Controls.Add(Lbl)
            Y += 20
            Dim Cbx As New ComboBox With {.Name = Nombre, .DropDownStyle = ComboBoxStyle.DropDownList, .DisplayMember = "ApeyNom", .ValueMember = "id"}
            Agregar(X, Y, Panel, "", 0, Cbx)
            Cbx.DataSource = Lista
            Return Cbx
        End Function

        ''' <summary>The control of the panel with that name (ignoring case) and of that type, or Nothing.</summary>
        Public Function getControl(ByVal Panel As Control, ByVal Nombre As String, ByVal Tipo As Type) As Object
            Return Panel.Controls.Cast(Of Control).FirstOrDefault(Function(c) String.Equals(c.Name, Nombre, StringComparison.OrdinalIgnoreCase) AndAlso Tipo.IsInstanceOfType(c))
        End Function

        ''' <summary>The visible parameters of a report and their chosen values (the texts of their available values), as "Texto: valor, valor; ...".</summary>
        Public Shared Function getFiltrosSeleccionados(ByVal Reporte As Telerik.Reporting.Report) As String
            Dim Partes As New List(Of String)
            For Each P In Reporte.ReportParameters.Where(Function(x) x.Visible)
                Dim Valores = If(TypeOf P.Value Is IEnumerable AndAlso TypeOf P.Value IsNot String, DirectCast(P.Value, IEnumerable).Cast(Of Object), {P.Value})
                Partes.Add(If(P.Text <> "", P.Text, P.Name) & ": " & String.Join(", ", Valores.Select(Function(v) TextoDeValor(P, v))))
            Next
            Return String.Join("; ", Partes)
        End Function

        ''' <summary>The display member of the available value whose value member equals Valor, else Valor as text.</summary>
        Private Shared Function TextoDeValor(ByVal P As Telerik.Reporting.ReportParameter, ByVal Valor As Object) As String
            Dim Miembro = Function(Nombre As String) (If(Nombre, "")).TrimStart("="c).Trim.Replace("Fields.", "")
            Dim Lista = TryCast(P.AvailableValues.DataSource, IEnumerable)
            If Lista IsNot Nothing AndAlso Miembro(P.AvailableValues.ValueMember) <> "" AndAlso Miembro(P.AvailableValues.DisplayMember) <> "" Then
                For Each Item In Lista
                    Dim Tipo = Item.GetType
                    If Object.Equals(Convert.ToString(Tipo.GetProperty(Miembro(P.AvailableValues.ValueMember))?.GetValue(Item)), Convert.ToString(Valor)) Then
                        Return Convert.ToString(Tipo.GetProperty(Miembro(P.AvailableValues.DisplayMember))?.GetValue(Item))
                    End If
                Next
            End If
            Return Convert.ToString(Valor)
        End Function

        ''' <summary>
        ''' The current-account balances (debe minus haber on the accounts of the CTA CTE payment forms for clients) of the clients, by their entity id (entidad_id);
        ''' with a date, only the lines due up to that day; the lines of the invoices numbered NrosFactura are left out.
        ''' </summary>
        Public Shared Function getSaldosCtaCteClientes(ByVal ClientesIds As List(Of Integer), ByVal Fecha As Date?, ByVal NrosFactura As List(Of String)) As Dictionary(Of Integer, Decimal)
            Dim F As New Filtro
            F.Donde("l.entidad_id IN (" & F.P(ClientesIds) & ")")
            F.Donde("l.cuenta_id IN (SELECT cuenta_id FROM forma_pago WHERE tipo = 'CTA CTE' AND aplicable LIKE '%CLIENTE%')")
            If Fecha.HasValue AndAlso Fecha.Value <> Date.MinValue Then F.Donde("l.vencimiento < " & F.P(Fecha.Value.Date.AddDays(1)))
            If NrosFactura IsNot Nothing AndAlso NrosFactura.Count > 0 Then F.Donde("l.proceso_id NOT IN (SELECT proceso_id FROM factura WHERE nro_factura IN (" & F.P(NrosFactura) & "))")
            Dim Dt = Tabla(ClsVariablesSesion.Instancia.getConn, F.Texto("SELECT l.entidad_id, SUM(l.debe - l.haber) FROM libro_diario l", "GROUP BY l.entidad_id"), F.Valores.ToArray)
            Return Dt.Rows.Cast(Of DataRow).ToDictionary(Function(r) CInt(r(0)), Function(r) CDec(r(1)))
        End Function

        ''' <summary>Clientes con Movimientos en Cta. Cte.: each client whose current account moved in the period in a branch (every branch when none), with what was charged and paid.</summary>
        Public Function MoviminetoClietnesCtaCte(ByVal Desde As Date, ByVal Hasta As Date, ByVal Conciliados As Boolean?, ByVal Sucursal As sucursal) As Telerik.Reporting.Report
            Dim Rep As New Global.modReportes.RptListado("Clientes con Movimientos en Cta. Cte.")
            Rep.Cargar(Global.modReportes.RptListado.Periodo(Desde, Hasta),
                       "SELECT CONCAT(e.apellido, ' ', e.nombre) AS Cliente, SUM(l.debe) AS Debe, SUM(l.haber) AS Haber, SUM(l.debe - l.haber) AS Saldo" &
                       " FROM libro_diario l JOIN proceso p ON p.id = l.proceso_id JOIN entidad e ON e.id = l.entidad_id" &
                       " WHERE l.cuenta_id IN (SELECT cuenta_id FROM forma_pago WHERE tipo = @p0 AND aplicable LIKE 'CLIENTE%')" &
                       " AND DATE(p.fechahora) BETWEEN @p1 AND @p2 AND (@p3 IS NULL OR l.conciliado = @p3) AND (@p4 = 0 OR l.sucursal_id = @p4)" &
                       " GROUP BY l.entidad_id, e.apellido, e.nombre ORDER BY Cliente",
                       "CTA CTE", Desde.Date, Hasta.Date, Conciliados, If(Sucursal Is Nothing, 0, Sucursal.id))
            Return Rep
        End Function

    End Class

End Namespace
