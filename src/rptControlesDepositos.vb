' Builds a report of deposit controls for a date range, optionally fixed to one user. CargarDatos
' must run first: it fills the header, loads the controls into lstCDTodos and then fills the
' report parameters from that list. When the report binds, ItemDataBinding filters the cached list
' by the chosen groups and users. It then sets the user each row is grouped under, which
' duplicates controls handled by two people when grouping by user, and hands an anonymous
' projection to ctbConteos. mostrarDetalle carries the detail visibility from loading to binding.
Option Compare Text
Imports modEntidad
Imports modFunciones
Imports modEntities
Imports modPermisos
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports MySql.Data.MySqlClient
Partial Public Class rptControlesDepositos
    ''' <summary>
    ''' Stays 0 unless CargarDatos gets a positive id; a positive value presets and hides the user
    ''' parameter and later narrows rows to that user.
    ''' </summary>
    Private usuId As Integer = 0
    ''' <summary>
    ''' Loaded once in CargarDatos; every binding filters it again, and its items' vUsuarioAgrupa is
    ''' overwritten on each pass.
    ''' </summary>
    Private lstCDTodos As New List(Of control_deposito)
    ''' <summary>
    ''' Last detail setting applied to the nested deposit group, so the table is only reconfigured
    ''' when parDetalle changes.
    ''' </summary>
    Private mostrarDetalle As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub CargarDatos(desde As Date, hasta As Date, Optional usuId As Integer = 0)
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbCrLf
        If usuId > 0 Then
            Dim usuarioMuestra = ClsEnumerados.Instancia.lst_Usuario.Find(Function(x) x.id = usuId)
            If usuarioMuestra IsNot Nothing Then
                txtFechas.Value += "Usuario: " & usuarioMuestra.usuario
            End If
            Me.usuId = usuId
        End If
        Dim fecha = ClsVariablesSesion.Instancia.FechaHora
        txtImpresion.Value = "Impresión: " & fecha.ToShortDateString & " " & fecha.ToShortTimeString
        Me.lstCDTodos = control_deposito.FillListByFecha(ClsVariablesSesion.Instancia.getConn, desde, hasta, 0, usuId)
        CargarParametros()
    End Sub

    Private Sub CargarParametros()
        ' One entry per grupo_dep_id, using the group object of the first control found with that
        ' id.
        Dim lstGrupo = (From cd In lstCDTodos Group By cd.grupo_dep_id Into Group Select Group.First.Grupo_dep_deposito.Grupo_dep).ToList

        With CType(ReportParameters("parGrupo"), Telerik.Reporting.ReportParameter)
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "descripcion"
            .AvailableValues.DataSource = lstGrupo.OrderBy(Function(x) x.descripcion).ToList
        End With

        ' Users are taken from both roles: who did the control (only ids above 0) and who is
        ' responsible.
        Dim lstUsuarios = (From cd In lstCDTodos Where cd.usuario_id > 0 Group By cd.usuario_id Into Group Select Group.First.Usuario).ToList
        lstUsuarios.AddRange((From cd In lstCDTodos Group By cd.responsable_id Into Group Select Group.First.Responsable).ToList)
        ' Removes duplicates by id, so a person found in both roles is offered once.
        lstUsuarios = (From u In lstUsuarios Group By u.id Into Group Select Group.First).ToList
        With CType(ReportParameters("parUsuario"), Telerik.Reporting.ReportParameter)
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "usuario"
            .AvailableValues.DataSource = lstUsuarios.OrderBy(Function(x) x.usuario).ToList
            If usuId > 0 Then
                .Value = usuId
                .Visible = False
            End If
        End With

        Dim lstBool As New List(Of FuncUtiles.datoBooleano)
        lstBool.Add(New FuncUtiles.datoBooleano(True, "Grupo"))
        lstBool.Add(New FuncUtiles.datoBooleano(False, "Usuario"))
        With CType(ReportParameters("parAgruparPorGrupo"), Telerik.Reporting.ReportParameter)
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "valor"
            .AvailableValues.DataSource = lstBool
            ' Defaults to grouping by group, but by user when a single user was fixed.
            .Value = usuId = 0
        End With

        Dim lstBoolDet As New List(Of FuncUtiles.datoBooleano)
        lstBoolDet.Add(New FuncUtiles.datoBooleano(True, "Sí"))
        lstBoolDet.Add(New FuncUtiles.datoBooleano(False, "No"))
        With CType(ReportParameters("parDetalle"), Telerik.Reporting.ReportParameter)
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "valor"
            .AvailableValues.DataSource = lstBoolDet
            .Value = False
            mostrarDetalle = .Value
        End With
        ' The third-level row group holds the per-deposit detail rows; it starts hidden to match
        ' parDetalle's default of False.
        ctbConteos.RowGroups(0).ChildGroups(1).ChildGroups(1).Visible = mostrarDetalle
    End Sub

    Private Sub rptControlesDepositos_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        Dim processingReport = CType(sender, Telerik.Reporting.Processing.Report)
        ' Multi-value parameters arrive as Object arrays and are converted here to integer id
        ' lists.
        Dim lstGrupos As List(Of Integer) = CType(processingReport.Parameters("parGrupo").Value, Object()).Select(Of Integer)(Function(i) CInt(i)).ToList
        Dim lstUsuarios As List(Of Integer) = CType(processingReport.Parameters("parUsuario").Value, Object()).Select(Of Integer)(Function(i) CInt(i)).ToList

        ' A control passes if its group is selected and either its user or its responsible is
        ' selected.
        Dim lstCDConfirmados = lstCDTodos.Where(Function(cd) lstGrupos.Contains(cd.grupo_dep_id) And (lstUsuarios.Contains(cd.usuario_id) Or lstUsuarios.Contains(cd.responsable_id))).ToList
        Dim lstCDConfirmados2 = New List(Of control_deposito)
        For Each cd In lstCDConfirmados
            If CBool(processingReport.Parameters("parAgruparPorGrupo").Value) Then
                cd.vUsuarioAgrupa = New usuario
            Else
                If cd.usuario_id > 0 Then
                    cd.vUsuarioAgrupa = cd.Usuario
                    ' Example: usuario_id 5 and responsable_id 7 give the original under user 5
                    ' and a clone under user 7, so the control counts for both. Clones are
                    ' collected apart and appended after the loop, so the loop never visits them.
                    If cd.usuario_id <> cd.responsable_id And cd.responsable_id > 0 Then
                        Dim cdR = cd.Clone
                        cdR.vUsuarioAgrupa = cd.Responsable
                        lstCDConfirmados2.Add(cdR)
                    End If
                Else
                    cd.vUsuarioAgrupa = cd.Responsable
                End If
            End If
        Next
        lstCDConfirmados.AddRange(lstCDConfirmados2)
        ' With a fixed user and grouping by user, this drops rows filed under the other person,
        ' such as the clone for a second handler.
        If usuId > 0 And Not processingReport.Parameters("parAgruparPorGrupo").Value Then
            lstCDConfirmados = lstCDConfirmados.Where(Function(cd) lstUsuarios.Contains(cd.vUsuarioAgrupa.id)).ToList
        End If
        If mostrarDetalle <> processingReport.Parameters("parDetalle").Value Then
            mostrarDetalle = CBool(processingReport.Parameters("parDetalle").Value)
            Dim grupoDeposito = ctbConteos.RowGroups(0).ChildGroups(1).ChildGroups(1)
            grupoDeposito.Visible = mostrarDetalle
            ' The toggle action is rebuilt so its initial state matches the new visibility.
            txtColapsarDeposito.Action = New Telerik.Reporting.ToggleVisibilityAction(grupoDeposito, mostrarDetalle)
        End If
        ' In the example above, the row under user 5 gets vTipo RECIBIDOS and the row under user 7
        ' gets TRANSFERIDOS. A row grouped under its responsible, where the user matches or is 0,
        ' gets REALIZADOS, and a grouping id of 0 gives an empty type. vMarcaUsuario flags
        ' controls with two different people, and vMarcaAgrupa flags rows grouped under someone
        ' other than the responsible.
        ctbConteos.DataSource = lstCDConfirmados.Select(Function(cd) New With {cd.grupo_dep_id, cd.usuario_id, cd.responsable_id, cd.deposito_id, cd.vUsuarioAgrupa.id, cd.fecha, cd.confirmado, cd.Grupo_dep_deposito.tiempo_referencia, cd.vDuracion, cd.vUsuario, cd.vResponsable, cd.vGrupo, cd.v_deposito_NombreDesc, cd.fisico, cd.registrado, cd.sistema, cd.Grupo_dep_deposito.orden, cd.vUsuarioAgrupa.usuario, .vTipo = If(cd.vUsuarioAgrupa.id = 0, "", If(cd.vUsuarioAgrupa.id = cd.responsable_id, If((cd.vUsuarioAgrupa.id = cd.usuario_id Or (cd.usuario_id = 0 And cd.vUsuarioAgrupa.id = cd.responsable_id)), "REALIZADOS", "TRANSFERIDOS"), "RECIBIDOS")), .vMarcaUsuario = If(cd.usuario_id > 0 And cd.responsable_id > 0 And cd.usuario_id <> cd.responsable_id, "*", ""), .vMarcaAgrupa = If(cd.vUsuarioAgrupa.id > 0 And cd.responsable_id > 0 And cd.vUsuarioAgrupa.id <> cd.responsable_id, "*", "")}).ToList
    End Sub
End Class
