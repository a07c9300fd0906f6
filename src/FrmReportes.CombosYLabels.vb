Imports modEntities
Imports modEntities.ClsEnumerados
Imports modPermisos
Imports modFunciones.FuncCalculosFiscales
Imports modReportes.constantes
Imports System.Data.SqlClient
Imports Newtonsoft
Imports modFunciones
Imports modEstilos
Imports UC_FechaAmigable

Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports Telerik.ReportViewer.WinForms

Imports modFiscal.FuncionesAFIP
Imports modWebServices
Imports modRecursos

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

#Region "Combos - Concat - Cuentas - Labels - LinkLabels - CheckBox - Errores"


#Region "Combos"

    ''' <summary>
    ''' Declared WithEvents so that cbxSucursalConDeposito_SelectedIndexChanged can refill the
    ''' depósito combo whenever the sucursal changes.
    ''' </summary>
    Protected Friend WithEvents cbxSucursalConDeposito As System.Windows.Forms.ComboBox

    'Sucursales y depositos
    Public Sub ComboSucursalesYDepositos(ByVal incluirTodosDepositos As Boolean)
        ' Kept in a field because CargarDepositosPorSucursal also runs later from the sucursal
        ' combo's change event, when this argument is no longer available.
        _incluirTodosDepositosCmb = incluirTodosDepositos

        'LABEL SUCURSAL
        Dim lbl As New Label
        With lbl
            .Text = "Sucursal: "
            .AutoSize = True
            ' Layout pattern used throughout: add the top margin to Y, place the control at (X,
            ' Y), then move Y past its height so the next control goes below it.
            Y += .Margin.Top
            .Location = New Point(X, Y)
            Me.spcIzq.Panel1.Controls.Add(lbl)
            Y += .Height
        End With

        'COMBO SUCURSAL
        If cbxSucursalConDeposito Is Nothing Then
            cbxSucursalConDeposito = New ComboBox
            With cbxSucursalConDeposito
                Y += .Margin.Top
                .Location = New Point(X, Y)
                .DropDownStyle = ComboBoxStyle.DropDownList
                ' The width read here is the combo's default width, so the open list is 100 pixels
                ' wider than the closed box.
                .DropDownWidth = .Width + 100
                Me.spcIzq.Panel1.Controls.Add(cbxSucursalConDeposito)
                Y += .Height + .Margin.Bottom
                ' Any SelectedIndexChanged raised while the combo is filled or preselected runs
                ' CargarDepositosPorSucursal. That call does nothing while the depósito combo does
                ' not exist yet, which is why the method is called explicitly at the end.
                sucursal.SetComboBox(cbxSucursalConDeposito, False, False, True)
                .SelectedValue = ClsVariablesSesion.Instancia.Sucursal.id
            End With

        End If

        'LABEL DEPOSITO
        Dim lblDep As New Label
        With lblDep
            .Text = "Depósito: "
            .AutoSize = True
            Y += .Margin.Top
            .Location = New Point(X, Y)
            Me.spcIzq.Panel1.Controls.Add(lblDep)
            Y += .Height
        End With


        'COMBO DEPOSITO
        If cbxDepositoPorSucursal Is Nothing Then
            cbxDepositoPorSucursal = New ComboBox
            With cbxDepositoPorSucursal
                Y += .Margin.Top
                .Location = New Point(X, Y)
                .DropDownStyle = ComboBoxStyle.DropDownList
                .DropDownWidth = .Width + 100
                Me.spcIzq.Panel1.Controls.Add(cbxDepositoPorSucursal)
                Y += .Height + .Margin.Bottom
                ' Only the binding members are set here; CargarDepositosPorSucursal supplies the
                ' DataSource.
                .ValueMember = "id"
                .DisplayMember = "nombre"
            End With
        End If

        'Cargo los depósitos para la sucursal seleccionada
        CargarDepositosPorSucursal()

    End Sub
    Private Sub CargarDepositosPorSucursal()
        If cbxSucursalConDeposito IsNot Nothing AndAlso cbxDepositoPorSucursal IsNot Nothing Then
            'Busco por el ID, porque puede no ser una sucursal con depósito, es decir que no figure para el comprobante en "lst_objetos"
            Dim suc_id As Integer = 0
            ' SelectedValue is Nothing before the combo has data; suc_id then stays 0, and
            ' TryParse also leaves it 0 for a non-numeric value.
            If cbxSucursalConDeposito.SelectedValue IsNot Nothing Then
                Integer.TryParse(cbxSucursalConDeposito.SelectedValue.ToString, suc_id)
            End If
            Dim lstDeposito As New List(Of deposito)

            If _incluirTodosDepositosCmb Then
                Dim o As New deposito
                o.nombre = "(TODOS)"
                lstDeposito.Add(o)
            End If

            If suc_id > 0 Then
                lstDeposito.AddRange((From dep In ClsEnumerados.Instancia.lst_Deposito
                                      Where dep.sucursal = suc_id).OrderBy(Function(dep) dep.nombre).ToList)
            End If

            cbxDepositoPorSucursal.DataSource = lstDeposito
            ' Setting SelectedIndex to 0 on an empty list would throw, hence the count check.
            If lstDeposito.Count > 0 Then cbxDepositoPorSucursal.SelectedIndex = 0
            'ajusto el ancho en autosize si el texto es muy grande
            FuncUtiles.cbxAjustaAncho(cbxDepositoPorSucursal)
        End If
    End Sub
    ''' <summary>
    ''' Each sucursal change replaces the whole depósito list, so the previous depósito selection is
    ''' lost.
    ''' </summary>
    Private Sub cbxSucursalConDeposito_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxSucursalConDeposito.SelectedIndexChanged

        CargarDepositosPorSucursal()

    End Sub

    ''' <summary>
    ''' Unlike CargarDepositosPorSucursal, this builds the list once from lst_DepositoSucursal and
    ''' does not sort it. The list is built on the first call only, so soloVenta and opcionTodos
    ''' from later calls have no effect.
    ''' </summary>
    Public Sub ComboDepositos(Optional soloVenta As Boolean = False, Optional opcionTodos As Boolean = False)
        'solo deposito de venta ventas
        Dim lbl As New Label
        lbl.Text = "Depósito: "
        lbl.AutoSize = True
        Y += lbl.Margin.Top
        lbl.Location = New Point(X, Y)
        spcIzq.Panel1.Controls.Add(lbl)
        Y += lbl.Height
        If cbxDepositos Is Nothing Then
            cbxDepositos = New ComboBox
            Dim lstDeposito As New List(Of deposito)
            If opcionTodos Then
                Dim o As New deposito
                o.nombre = "(TODOS)"
                lstDeposito.Add(o)
            End If
            If soloVenta Then

                ' With soloVenta, only depósitos whose sector is marked as a sales type are kept,
                ' in their original order.
                lstDeposito.AddRange((From dep In ClsEnumerados.Instancia.lst_DepositoSucursal
                                      Where dep.Sector.vEsTipoVenta = True).ToList)
            Else
                lstDeposito.AddRange(ClsEnumerados.Instancia.lst_DepositoSucursal)
            End If
            With cbxDepositos
                Y += .Margin.Top
                .Location = New Point(X, Y)
                .DropDownStyle = ComboBoxStyle.DropDownList
                .DropDownWidth = .Width + 100
                spcIzq.Panel1.Controls.Add(cbxDepositos)
                Y += .Height + .Margin.Bottom
                .ValueMember = "id"
                .DisplayMember = "v_NombreDesc"
                ' ValueMember and DisplayMember are set before DataSource, so the binding uses
                ' them from the start.
                .DataSource = lstDeposito
            End With

            FuncUtiles.cbxAjustaAncho(cbxDepositos)
        End If

    End Sub

    Public Sub ComboGruposDepositos()
        'LABEL GRUPO
        Dim lbl As New Label
        lbl.Text = "Grupo: "
        lbl.AutoSize = True
        Y += lbl.Margin.Top
        lbl.Location = New Point(X, Y)
        spcIzq.Panel1.Controls.Add(lbl)
        Y += lbl.Height

        'COMBO GRUPOS DE DEPOSITOS
        If cbxGruposDep Is Nothing Then
            cbxGruposDep = New ComboBox
            With cbxGruposDep
                Y += .Margin.Top
                .Location = New Point(X, Y)
                .DropDownStyle = ComboBoxStyle.DropDownList
                .DropDownWidth = .Width + 100
                spcIzq.Panel1.Controls.Add(cbxGruposDep)
                Y += .Height + .Margin.Bottom
                .ValueMember = "id"
                .DisplayMember = "descripcion"
                .DataSource = ClsEnumerados.Instancia.lst_GruposDepSucursal
            End With
        End If
    End Sub

    Public Sub ComboTipoFecha()
        'LABEL TIPO FECHA
        Dim lbl As New Label
        lbl.Text = "Tipo Fecha: "
        lbl.AutoSize = True
        Y += lbl.Margin.Top
        lbl.Location = New Point(X, Y)
        spcIzq.Panel1.Controls.Add(lbl)
        Y += lbl.Height
        ' The first string of each pair is what SelectedValue returns, and the second is what the
        ' user sees; "Fecha Operación" is listed first, so it is the initial selection.
        Dim lst As New List(Of FuncUtiles.datoCadena)
        lst.Add(New FuncUtiles.datoCadena("FECHAHORA", "Fecha Operación"))
        lst.Add(New FuncUtiles.datoCadena("FECHAHORA_SUPERVISA", "Fecha Supervisado"))
        lst.Add(New FuncUtiles.datoCadena("FECHAHORA_AUDITA", "Fecha Auditado"))

        'COMBO TIPO FECHA
        If cbxTipoFecha Is Nothing Then
            cbxTipoFecha = New ComboBox
            With cbxTipoFecha
                Y += .Margin.Top
                .Location = New Point(X, Y)
                .DropDownStyle = ComboBoxStyle.DropDownList
                .DropDownWidth = .Width + 100
                spcIzq.Panel1.Controls.Add(cbxTipoFecha)
                Y += .Height + .Margin.Bottom
                .ValueMember = "id"
                .DisplayMember = "valor"
                .DataSource = lst
            End With
        End If
    End Sub


#End Region

#Region "CheckBoxes"

    ''' <summary>
    ''' The check box is created on the first call only, but its text and checked state are reset on
    ''' every call.
    ''' </summary>
    Public Sub CheckConSaldoArrastre(ByVal checkeado As Boolean)

        If Me.chk Is Nothing Then
            Me.chk = New System.Windows.Forms.CheckBox
            Y += Me.chk.Margin.Top
            Me.chk.Location = New Point(X, Y)
            Me.spcIzq.Panel1.Controls.Add(Me.chk)
            Y += Me.chk.Height + Me.chk.Margin.Bottom
        End If
        Me.chk.Text = "Con saldo de arrastre"
        Me.chk.AutoSize = True
        Me.chk.Checked = checkeado

    End Sub

#End Region

#Region "Cuentas"

    ''' <summary>
    ''' Adds a gray placeholder label and a button that opens the cuenta dialog. Both are created
    ''' together once, guarded by the label field.
    ''' </summary>
    Public Sub SeccionSeleccionarCuentas()
        If lblSeleccionarCuentas Is Nothing Then
            lblSeleccionarCuentas = New Label
            Y += lblSeleccionarCuentas.Margin.Top
            With lblSeleccionarCuentas

                .Location = New Point(X, Y)
                lblSeleccionarCuentas.Text = "(Seleccionar Cuenta)"
                lblSeleccionarCuentas.AutoSize = False
                lblSeleccionarCuentas.ForeColor = Color.Gray
                ' AutoSize is off and the size is fixed, so a long list of chosen cuenta ids wraps
                ' inside the label instead of widening it.
                lblSeleccionarCuentas.Height = 40
                lblSeleccionarCuentas.Width = 200

                Me.spcIzq.Panel1.Controls.Add(lblSeleccionarCuentas)
                Y += lblSeleccionarCuentas.Height + lblSeleccionarCuentas.Margin.Bottom
            End With

            btnSeleccionarCuentas = New Button
            With btnSeleccionarCuentas
                .Location = New Point(X, Y)
                .Name = "btnSeleccionarCuentas"
                .Text = "Seleccionar cuentas"
                .TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
                .ImageAlign = ContentAlignment.MiddleLeft
                .Image = My.Resources.Resources.buscar
                .AutoSize = True
                .UseVisualStyleBackColor = True
            End With
            Me.spcIzq.Panel1.Controls.Add(btnSeleccionarCuentas)
            Y += btnSeleccionarCuentas.Height + btnSeleccionarCuentas.Margin.Bottom
        End If
    End Sub

    ''' <summary>
    ''' Opens DlgLstCuenta preloaded with the current selection and reads the new selection from
    ''' dlg.Tag. On Cancel the previous selection and label stay as they were.
    ''' </summary>
    Private Sub btnSeleccionarCuentas_Click(sender As Object, e As EventArgs) Handles btnSeleccionarCuentas.Click
        Dim dlg As DlgLstCuenta = New DlgLstCuenta(ClsVariablesSesion.Instancia, lstCuentasSeleccionadas)
        dlg.Text = "Seleccione una o más cuentas"

        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            lstCuentasSeleccionadas = dlg.Tag
            ' A non-empty selection shows its ids joined with ", ", so ids 101 and 205 become
            ' "101, 205". The label turns black and the button's error is cleared.
            If lstCuentasSeleccionadas IsNot Nothing AndAlso lstCuentasSeleccionadas.Count > 0 Then
                lblSeleccionarCuentas.Text = String.Join(", ", lstCuentasSeleccionadas.Select(Function(c) c.id))
                lblSeleccionarCuentas.ForeColor = System.Drawing.Color.Black
                errorProviderCuentas.SetError(btnSeleccionarCuentas, "")
            Else
                ' An empty selection is stored as Nothing, and the label goes back to its gray
                ' placeholder.
                lstCuentasSeleccionadas = Nothing
                lblSeleccionarCuentas.Text = "(Seleccionar Cuenta)"
                lblSeleccionarCuentas.ForeColor = System.Drawing.Color.Gray
            End If
        End If
        dlg.Dispose()
    End Sub

    ''' <summary>
    ''' Setting Checked to True raises CheckedChanged, which opens the category dialog at once.
    ''' Passing False therefore opens the dialog during setup.
    ''' </summary>
    Public Sub CheckLogCategoria(ByVal checkeado As Boolean)

        If Me.chkLogCategoria Is Nothing Then
            Me.chkLogCategoria = New System.Windows.Forms.CheckBox
            Y += Me.chkLogCategoria.Margin.Top
            Me.chkLogCategoria.Location = New Point(X, Y + 10)
            AddHandler Me.chkLogCategoria.CheckedChanged, AddressOf CheckLogCategoria_Changed
            Me.spcIzq.Panel1.Controls.Add(Me.chkLogCategoria)
            Y += Me.chkLogCategoria.Height + Me.chkLogCategoria.Margin.Bottom
        End If
        Me.chkLogCategoria.Text = "Seleccionar Categorías"
        Me.chkLogCategoria.AutoSize = True
        'por la logica invertida del codigo
        Me.chkLogCategoria.Checked = Not checkeado

    End Sub

    ''' <summary>
    ''' Holds the categories from the last accepted dialog. Cancelling the dialog clears the list
    ''' rather than setting it to Nothing.
    ''' </summary>
    Private Property lstLogCategorias As List(Of log_categoria)

    ''' <summary>
    ''' The check box works like a button: checking it opens the dialog, and afterwards it unchecks
    ''' itself. The event raised by that uncheck fails the Checked test and does nothing.
    ''' </summary>
    Private Sub CheckLogCategoria_Changed(sender As Object, e As EventArgs) Handles chkLogCategoria.CheckedChanged
        If chkLogCategoria.Checked Then
            Dim dlg As New DlgArbolSeleccion(ClsVariablesSesion.Instancia, tvLogCategoria)
            dlg.Text = "Seleccione uno o más categorías, o cancele para listar todas"
            If (dlg.ShowDialog() = DialogResult.OK) Then
                ' On OK the selection tree comes back in dlg.Tag and the chosen categories are
                ' read from it. On cancel the tree is set to Nothing and the list is emptied,
                ' which the dialog title presents as listing all categories.
                tvLogCategoria = dlg.Tag
                lstLogCategorias = dlg.clsArbol.getLogCategoriasSeleccionadas(tvLogCategoria)
            Else
                tvLogCategoria = Nothing
                If lstLogCategorias IsNot Nothing Then
                    lstLogCategorias.Clear()
                End If
            End If
            chkLogCategoria.Checked = False
        End If
    End Sub

#End Region

#Region "Concat"

    ''' <summary>
    ''' Creates a new label and button on every call, with no Nothing check, so a repeat call
    ''' replaces the field references. Y advances by fixed amounts instead of by the controls'
    ''' heights.
    ''' </summary>
    Public Sub AgrBuscarRemito()
        lblRemito = New Label()

        With lblRemito
            lblRemito.Location = New Point(X, Y)
            .ForeColor = System.Drawing.Color.Black
            Y += 15
            .Size = New System.Drawing.Size(100, 20)
            .Name = "lblremito"
            .Text = "Remito No Seleccionado"
            .AutoSize = True
        End With
        Me.spcIzq.Panel1.Controls.Add(lblRemito)

        btnBuscarRemito = New Button()
        With btnBuscarRemito
            .Enabled = False
            .ForeColor = System.Drawing.Color.Black
            .Enabled = True

            .Location = New Point(X, Y)
            Y += 50 ' Tamaño del mensaje derecha
            .Name = "btnBuscarRemito"
            .Text = "Buscar"

            .Size = New System.Drawing.Size(60, 24)
            .TabIndex = 162
            .UseVisualStyleBackColor = True
        End With
        Me.spcIzq.Panel1.Controls.Add(btnBuscarRemito)

    End Sub

#End Region

#Region "Labels"

    ''' <summary>
    ''' Adds a label on every call, but the single shared txtTexto box, 160 pixels wide, is created
    ''' only once.
    ''' </summary>
    Public Sub AgrTexto(ByVal textoLabel As String)

        'LABEL TEXTO
        Dim lbl As New Label
        lbl.Text = textoLabel
        lbl.AutoSize = True
        Y += lbl.Margin.Top
        lbl.Location = New Point(X, Y)
        spcIzq.Panel1.Controls.Add(lbl)
        Y += lbl.Height

        'CAJA DE TEXTO
        If txtTexto Is Nothing Then
            txtTexto = New System.Windows.Forms.TextBox
            With txtTexto
                Y += .Margin.Top
                .Width = 160
                .Location = New Point(X, Y)
                spcIzq.Panel1.Controls.Add(txtTexto)
                Y += .Height + .Margin.Bottom
            End With
        End If
    End Sub

    ''' <summary>
    ''' Derives both control names from the caption; " Tipo Cliente " gives lblTipo_Cliente and
    ''' cbxTipo_Cliente. A new combo is created and returned on every call, so two calls with the
    ''' same caption produce two combos with the same name.
    ''' </summary>
    Public Function CrearCombo(ByVal texto As String, ByVal valueMember As String, ByVal displayMember As String, ByVal lstValores As Object, Optional SelectedValue As Object = Nothing) As ComboBox
        'LABEL TEXTO
        Dim lbl As New Label
        lbl.Name = "lbl" & texto.Trim.Replace(" ", "_")
        lbl.Text = texto
        lbl.AutoSize = True
        Y += lbl.Margin.Top
        lbl.Location = New Point(X, Y)
        spcIzq.Panel1.Controls.Add(lbl)
        Y += lbl.Height

        'COMBO
        Dim cbx As New ComboBox
        With cbx
            .Name = "cbx" & texto.Trim.Replace(" ", "_")
            Y += .Margin.Top
            .Location = New Point(X, Y)
            .DropDownStyle = ComboBoxStyle.DropDownList
            spcIzq.Panel1.Controls.Add(cbx)
            Y += .Height + .Margin.Bottom
            .ValueMember = valueMember
            .DisplayMember = displayMember
            .DataSource = lstValores
            ' The value is applied after DataSource so that there are items to match; without one,
            ' the default first item stays selected.
            If SelectedValue IsNot Nothing Then
                .SelectedValue = SelectedValue
            End If
            ' Widens the combo to fit long item texts after the data is bound.
            FuncUtiles.cbxAjustaAncho(cbx)
        End With
        Return cbx
    End Function

    ''' <summary>
    ''' Builds the name the same way CrearCombo does and searches every nested control of the form.
    ''' Passing the same caption returns that combo's SelectedValue; if no match is found or the
    ''' match is not a ComboBox, Nothing is returned.
    ''' </summary>
    Public Function getValorCombo(ByVal texto As String) As Object
        Dim val As Object
        Dim nombreCombo As String = "cbx" & texto.Trim.Replace(" ", "_")
        Dim controls() As Control = Me.Controls.Find(nombreCombo, True)
        If controls IsNot Nothing AndAlso controls.Length > 0 AndAlso TypeOf controls.First Is ComboBox Then
            val = CType(controls.First, ComboBox).SelectedValue
        Else
            val = Nothing
        End If
        Return val
    End Function

#End Region

#Region "LinkLabel"

    ''' <summary>
    ''' lkl_LinkClicked acts only after tvRubros has been assigned.
    ''' </summary>
    Protected WithEvents tvRubros As System.Windows.Forms.TreeView
    Protected WithEvents llblTodosTVRubros As System.Windows.Forms.LinkLabel
    Protected WithEvents llblNingunoTVRubros As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' Neither link advances Y, so the next control placed starts at the same Y as the links. Each
    ''' link is created once.
    ''' </summary>
    Public Sub AddLinkLabelsTodosNinguno()

        If Me.llblTodosTVRubros Is Nothing Then
            Me.llblTodosTVRubros = New LinkLabel
            With Me.llblTodosTVRubros
                .Text = "Todos"
                .Name = "llblTodosTVRubros"
                .Location = New Point(X, Y + 8)
                .Visible = True
                .AutoSize = True
                AddHandler .LinkClicked, AddressOf lkl_LinkClicked
                Me.spcIzq.Panel1.Controls.Add(Me.llblTodosTVRubros)
            End With
        End If
        If Me.llblNingunoTVRubros Is Nothing Then
            Me.llblNingunoTVRubros = New LinkLabel
            With Me.llblNingunoTVRubros
                .Text = "Ninguno"
                .Name = "llblNingunoTVRubros"
                .Location = New Point(X + llblTodosTVRubros.Height + 30, Y + 8)
                .Visible = True
                .AutoSize = True
                AddHandler .LinkClicked, AddressOf lkl_LinkClicked
                Me.spcIzq.Panel1.Controls.Add(Me.llblNingunoTVRubros)
            End With
        End If
    End Sub

    Private Sub lkl_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        If tvRubros IsNot Nothing AndAlso llblTodosTVRubros IsNot Nothing AndAlso llblNingunoTVRubros IsNot Nothing Then
            Dim destildar As Boolean = (sender Is Me.llblTodosTVRubros)
            For Each nodo As TreeNode In tvRubros.Nodes
                nodo.Checked = destildar
            Next
        End If
    End Sub
#End Region

#End Region

End Class
