' Builds the left-hand filter panel of the report form in code, adding labels, combos, check
' boxes, a text box, buttons and check-box trees to spcIzq.Panel1 one under another. Every builder
' reads and advances the shared X/Y layout cursor, so the order in which a report calls them is
' the vertical order on screen. Most builders create their control only when its field is still
' Nothing, so repeated calls don't duplicate it. Readers such as getValorCombo find a combo by the
' name CrearCombo gave it. Link-label and AfterCheck handlers keep each tree's check state
' consistent from parents down to descendants.
Option Strict Off
Imports modEntities
Imports modFunciones

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

#Region "Controles agrupados y cargados por codigo"

#Region "Lateral"


#Region "ComboDepositos"


    Sub ComboDepositos(Optional soloVenta As Boolean = False, Optional opcionTodos As Boolean = False)
        Dim lbl As New Label
        lbl.Text = "Depósito: "
        lbl.AutoSize = True
        Y += lbl.Margin.Top
        lbl.Location = New Point(X, Y)
        spcIzq.Panel1.Controls.Add(lbl)
        Y += lbl.Height

        ' The label above runs on every call, but the combo is built and bound only once per form,
        ' so later calls keep the first soloVenta/opcionTodos choice.
        If cbxDepositos Is Nothing Then
            cbxDepositos = New ComboBox

            With cbxDepositos
                Dim lst As New List(Of modEntities.deposito)
                If opcionTodos Then
                    lst.Add(New modEntities.deposito() With {.nombre = "(TODOS)"})
                End If
                If soloVenta Then
                    lst.AddRange(ClsEnumerados.Instancia.lst_DepositoSucursal.Where(Function(dep) dep.Sector.vEsTipoVenta).ToList)
                Else
                    lst.AddRange(ClsEnumerados.Instancia.lst_DepositoSucursal)
                End If

                Y += .Margin.Top
                .Location = New Point(X, Y)
                .DropDownStyle = ComboBoxStyle.DropDownList
                .DropDownWidth = .Width + 100
                spcIzq.Panel1.Controls.Add(cbxDepositos)
                Y += .Height + .Margin.Bottom
                ' ValueMember and DisplayMember are set before DataSource so the binding applies
                ' them as soon as the list is attached; SelectedValue then yields a deposit id.
                .ValueMember = "id"
                .DisplayMember = "v_NombreDesc"
                .DataSource = lst
            End With

            ' Called after DataSource is set, once, when the combo is first created.
            FuncUtiles.cbxAjustaAncho(cbxDepositos)
        End If
    End Sub

#End Region

#Region "ComboGruposDepositos"


    ''' <summary>
    ''' Adds a "Grupo" label and, on first use, a drop-down bound to the branch's deposit groups,
    ''' showing descripcion and returning id as SelectedValue.
    ''' </summary>
    Sub ComboGruposDepositos()
        Dim lbl As New Label
        lbl.Text = "Grupo: "
        lbl.AutoSize = True
        Y += lbl.Margin.Top
        lbl.Location = New Point(X, Y)
        spcIzq.Panel1.Controls.Add(lbl)
        Y += lbl.Height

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

#End Region

#Region "ComboTipoFecha"
    ''' <summary>
    ''' Adds a "Tipo Fecha" label and, on first use, a drop-down with three fixed date-type choices,
    ''' bound through the datoCadena members id and valor.
    ''' </summary>
    Sub ComboTipoFecha()
        Dim lbl As New Label
        lbl.Text = "Tipo Fecha: "
        lbl.AutoSize = True
        Y += lbl.Margin.Top
        lbl.Location = New Point(X, Y)
        spcIzq.Panel1.Controls.Add(lbl)
        Y += lbl.Height

        ' The three-item list is rebuilt on every call, but it is bound only when the combo is
        ' created.
        Dim lst As New List(Of FuncUtiles.datoCadena)

        lst.Add(New FuncUtiles.datoCadena("FECHAHORA", "Fecha Operación"))
        lst.Add(New FuncUtiles.datoCadena("FECHAHORA_SUPERVISA", "Fecha Supervisado"))
        lst.Add(New FuncUtiles.datoCadena("FECHAHORA_AUDITA", "Fecha Auditado"))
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

#Region "CheckConSaldoArrastre"
    ''' <summary>
    ''' Creates and positions the carry-over-balance check box only on the first call. Text,
    ''' AutoSize and Checked are applied on every call, so calling it again just resets the checked
    ''' state without moving the box.
    ''' </summary>
    Sub CheckConSaldoArrastre(checkeado As Boolean)
        If Me.chk Is Nothing Then
            Me.chk = New CheckBox
            Y += chk.Margin.Top
            chk.Location = New Point(X, Y)
            spcIzq.Panel1.Controls.Add(chk)
            Y += chk.Height + chk.Margin.Bottom
        End If
        Me.chk.Text = "Con saldo de arrastre"
        Me.chk.AutoSize = True
        Me.chk.Checked = checkeado
    End Sub
#End Region

#Region "SeleccionarCuentas"
    ''' <summary>
    ''' Adds the account-selection area once: a gray placeholder label and a button under it. The
    ''' label is fixed at 200 by 40 with AutoSize off, so a long list of chosen ids stays inside
    ''' that box instead of widening the panel.
    ''' </summary>
    Public Sub SeccionSeleccionarCuentas()
        If lblSeleccionarCuentas Is Nothing Then
            lblSeleccionarCuentas = New Label()
            Y += lblSeleccionarCuentas.Margin.Top
            lblSeleccionarCuentas.Location = New Point(X, Y)

            With lblSeleccionarCuentas
                .Text = "(Seleccionar Cuenta)"
                .AutoSize = False
                .ForeColor = Color.Gray
                .Height = 40
                .Width = 200
                spcIzq.Panel1.Controls.Add(lblSeleccionarCuentas)
                Y += lblSeleccionarCuentas.Height + lblSeleccionarCuentas.Margin.Bottom
            End With

            ' Assigning this field is what connects btnSeleccionarCuentas_Click, through its
            ' Handles clause, to the new button.
            btnSeleccionarCuentas = New Button()
            With btnSeleccionarCuentas
                .Location = New Point(X, Y)
                .Name = "btnSeleccionarCuentas"
                .Text = "Seleccionar cuentas"
                .TextImageRelation = TextImageRelation.ImageBeforeText
                .ImageAlign = ContentAlignment.MiddleLeft
                .Image = My.Resources.Resources.buscar
                .AutoSize = True
                .UseVisualStyleBackColor = True
                spcIzq.Panel1.Controls.Add(btnSeleccionarCuentas)

                Y += btnSeleccionarCuentas.Height + btnSeleccionarCuentas.Margin.Bottom
            End With
        End If
    End Sub

    ''' <summary>
    ''' Opens the account picker with the current selection so it can start from it, and reads the
    ''' result from the dialog's Tag. Option Strict Off lets the Object Tag be assigned to the list.
    ''' </summary>
    Private Sub btnSeleccionarCuentas_Click(sender As Object, e As EventArgs) Handles btnSeleccionarCuentas.Click
        Dim dc As New DlgLstCuenta(ClsVariablesSesion.Instancia, lstCuentasSeleccionadas)
        dc.Text = "Seleccione una o más cuentas"
        ' On Cancel, the selection, label and error state stay exactly as they were.
        If dc.ShowDialog = DialogResult.OK Then
            lstCuentasSeleccionadas = dc.Tag
            ' A non-empty result shows the ids joined with ", " (accounts 3 and 7 show as "3, 7")
            ' in black and clears any error set on the button.
            If lstCuentasSeleccionadas IsNot Nothing AndAlso lstCuentasSeleccionadas.Count > 0 Then
                lblSeleccionarCuentas.Text = String.Join(", ", lstCuentasSeleccionadas.Select(Function(c) c.id))
                lblSeleccionarCuentas.ForeColor = Color.Black
                errorProviderCuentas.SetError(btnSeleccionarCuentas, "")
            Else
                ' An empty or Nothing result is stored as Nothing, so callers test only for
                ' Nothing, and the gray placeholder comes back.
                lstCuentasSeleccionadas = Nothing
                lblSeleccionarCuentas.Text = "(Seleccionar Cuenta)"
                lblSeleccionarCuentas.ForeColor = Color.Gray
            End If
        End If
        ' ShowDialog does not dispose the dialog, so it is released here after its Tag has been
        ' read.
        dc.Dispose()
    End Sub
#End Region

#Region "CheckLog"

    ''' <summary>
    ''' Creates the log-category check box once, 10 pixels below the cursor, and wires
    ''' CheckLogCategoria_Changed to it; text, AutoSize and Checked are set on every call.
    ''' </summary>
    Sub CheckLogCategoria(checkeado As Boolean)
        If Me.chkLogCategoria Is Nothing Then
            Me.chkLogCategoria = New CheckBox
            Y += chkLogCategoria.Margin.Top
            chkLogCategoria.Location = New Point(X, Y + 10)
            AddHandler chkLogCategoria.CheckedChanged, AddressOf CheckLogCategoria_Changed

            spcIzq.Panel1.Controls.Add(chkLogCategoria)
            Y += chkLogCategoria.Height + chkLogCategoria.Margin.Bottom
        End If
        Me.chkLogCategoria.Text = "Seleccionar Categorías"
        Me.chkLogCategoria.AutoSize = True
        Me.chkLogCategoria.Checked = Not checkeado
    End Sub

#End Region

#Region "AgrBuscarRemito"

    ''' <summary>
    ''' Adds a remito status label and a "Buscar" button at the cursor. It has no Is Nothing guard,
    ''' so each call creates new controls and replaces the fields.
    ''' </summary>
    Sub AgrBuscarRemito()
        Me.lblRemito = New System.Windows.Forms.Label()
        With lblRemito
            .Location = New Point(X, Y)
            .ForeColor = System.Drawing.Color.Black
            ' The cursor moves by fixed amounts, 15 after the label and 50 after the button,
            ' rather than by the controls' measured heights.
            Y += 15
            .Size = New System.Drawing.Size(100, 20)
            .Name = "lblremito"
            .Text = "Remito No Seleccionado"
            .AutoSize = True
            spcIzq.Panel1.Controls.Add(lblRemito)
        End With
        Me.btnBuscarRemito = New Button()

        With btnBuscarRemito
            .Enabled = False
            .ForeColor = Color.Black
            .Enabled = True
            .Location = New Point(X, Y)
            Y += 50
            .Name = "btnBuscarRemito"
            .Text = "Buscar"
            .Size = New System.Drawing.Size(60, 24)
            .TabIndex = 162
            .UseVisualStyleBackColor = True
            spcIzq.Panel1.Controls.Add(btnBuscarRemito)

        End With

    End Sub


#End Region

#Region "ComboTexto"
    ''' <summary>
    ''' Adds a caption label on every call and, on first use, a 160-pixel text box under it, which
    ''' is read later through txtTexto.
    ''' </summary>
    Sub AgrTexto(textoLabel As String)

        Dim lbl As New Label
        lbl.Text = textoLabel
        lbl.AutoSize = True
        Y += lbl.Margin.Top
        lbl.Location = New Point(X, Y)
        spcIzq.Panel1.Controls.Add(lbl)
        Y += lbl.Height


        If txtTexto Is Nothing Then
            txtTexto = New TextBox()

            With txtTexto
                Y += .Margin.Top
                .Width = 160
                .Location = New Point(X, Y)
                spcIzq.Panel1.Controls.Add(txtTexto)
                Y += .Height + .Margin.Bottom
            End With
        End If
    End Sub
#End Region

#Region "CrearCombo"

    ''' <summary>
    ''' Adds a captioned drop-down for any list and returns it. The label and combo names come from
    ''' the caption, trimmed, with spaces turned into underscores, so getValorCombo can find the
    ''' combo later from the same caption. Example: "Tipo Cliente" gives lblTipo_Cliente and
    ''' cbxTipo_Cliente.
    ''' </summary>
    Function CrearCombo(texto As String, valueMember As String, displayMember As String, lstValores As Object, Optional SelectedValue As Object = Nothing) As ComboBox
        Dim lbl As New Label
        lbl.Name = "lbl" & texto.Trim().Replace(" ", "_")
        lbl.Text = texto
        lbl.AutoSize = True
        Y += lbl.Margin.Top
        lbl.Location = New Point(X, Y)
        spcIzq.Panel1.Controls.Add(lbl)
        Y += lbl.Height
        Dim cbx As New ComboBox
        With cbx
            .Name = "cbx" & texto.Trim().Replace(" ", "_")
            Y += .Margin.Top
            .Location = New Point(X, Y)
            .DropDownStyle = ComboBoxStyle.DropDownList
            spcIzq.Panel1.Controls.Add(cbx)
            Y += .Height + .Margin.Bottom
            .ValueMember = valueMember
            .DisplayMember = displayMember
            .DataSource = lstValores
            ' SelectedValue is applied only after DataSource is set, because it can only match
            ' items that are already bound; without an argument the binding's default selection
            ' stays.
            If SelectedValue IsNot Nothing Then
                .SelectedValue = SelectedValue
            End If
        End With
        FuncUtiles.cbxAjustaAncho(cbx)

        Return cbx

    End Function

    ''' <summary>
    ''' Rebuilds the name CrearCombo used and searches all nested controls, since the combo lives
    ''' inside the split panel, not directly on the form. It returns Nothing when no match exists or
    ''' the match isn't a ComboBox. If one caption was used twice, the first control found wins.
    ''' </summary>
    Function getValorCombo(texto As String) As Object
        Dim nombre As String = "cbx" & texto.Trim().Replace(" ", "_")
        Dim controles = Me.Controls.Find(nombre, True)
        If controles IsNot Nothing AndAlso controles.Length > 0 AndAlso TypeOf (controles.First) Is ComboBox Then
            Return DirectCast(controles.First, ComboBox).SelectedValue
        End If
        Return Nothing
    End Function

#End Region

#End Region

#End Region

#Region "Centro"

#Region "AddLinkLabelsTodosNinguno"


    Sub AddLinkLabelsTodosNinguno()
        'Creo los 2 link label que esta wacho
        If Me.llblTodosTVRubros Is Nothing Then
            Me.llblTodosTVRubros = New LinkLabel()
            With Me.llblTodosTVRubros
                .Text = "Todos"
                .Name = "llblTodosTVRubros"
                .Location = New Point(X, (Y + 8))
                .Visible = True
                .AutoSize = True
                AddHandler Me.llblTodosTVRubros.LinkClicked, AddressOf Me.lkl_LinkClicked
            End With
            spcIzq.Panel1.Controls.Add(Me.llblTodosTVRubros)
        End If
        If Me.llblNingunoTVRubros Is Nothing Then
            Me.llblNingunoTVRubros = New LinkLabel()
            With Me.llblNingunoTVRubros
                .Text = "Ninguno"
                .Name = "llblNingunoTVRubros"
                .Location = New Point(X + Me.llblTodosTVRubros.Height + 30, (Y + 8))
                .Visible = True
                .AutoSize = True
                AddHandler Me.llblNingunoTVRubros.LinkClicked, AddressOf Me.lkl_LinkClicked
            End With
            spcIzq.Panel1.Controls.Add(Me.llblNingunoTVRubros)
        End If
    End Sub

    Private Sub lkl_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        If Me.tvRubros IsNot Nothing AndAlso Me.llblTodosTVRubros IsNot Nothing AndAlso Me.llblNingunoTVRubros IsNot Nothing Then
            Dim _check As Boolean = sender Is Me.llblTodosTVRubros
            'Repito lo mismo para todos los nodos padre del TreeView y sus respectivos nodos hijo
            For Each nodoRubro As TreeNode In Me.tvRubros.Nodes
                nodoRubro.Checked = _check
            Next
        End If
    End Sub

#End Region

#Region "SelectorRuboros"

    Sub SelectorRubros(Optional Checked As Boolean = False, Optional selecTodosNinguno As Boolean = True, Optional height As Integer = 200)
        If Me.tvRubros Is Nothing Then
            Me.tvRubros = New TreeView()
            If selecTodosNinguno Then
                Me.AddLinkLabelsTodosNinguno()
            End If
            With Me.tvRubros
                .CheckBoxes = True
                .BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
                .BorderStyle = BorderStyle.None
                .LineColor = System.Drawing.Color.White
                .ShowNodeToolTips = True
                .ForeColor = System.Drawing.Color.White
                .Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                ' Anchored on all four sides, so the tree resizes along with the panel.
                .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
                .Location = New Point(X, Y + 25)
                .Name = "tvRubros"
                .Size = New Size(spcIzq.Panel1.Width - 5, height)
                .Nodes.Clear()
                ClsRubro.ArmarArbolRubros(tvRubros, ClsEnumerados.Instancia.lst_Rubro, Checked)
                .Visible = True
                ' The handler is attached after the tree is filled, so checks set while building
                ' it do not trigger the cascade to child nodes.
                AddHandler Me.tvRubros.AfterCheck, AddressOf Me.tvRubros_AfterCheck
                Y += 25 + tvRubros.Height
                spcIzq.Panel1.Controls.Add(Me.tvRubros)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Copies a node's state to its direct children. Because setting a child's Checked raises
    ''' AfterCheck again, the change runs down through every level. Example: checking a parent
    ''' checks its children, and then theirs.
    ''' </summary>
    Private Sub tvRubros_AfterCheck(sender As Object, e As TreeViewEventArgs)
        For Each hijo As TreeNode In e.Node.Nodes
            hijo.Checked = e.Node.Checked
        Next
    End Sub
#End Region

#Region "SelectorCategoriaClientes"

    ''' <summary>
    ''' Builds the customer-category tree the same way as SelectorRubros, with its own links and
    ''' handlers. ArmarArbolCategoriaClientes fills it and receives agregarSinCat as given.
    ''' </summary>
    Sub SelectorCategoriaClientes(Optional selecTodosNinguno As Boolean = True, Optional agregarSinCat As Boolean = False, Optional height As Integer = 200)
        If Me.tvCategoriaClientes Is Nothing Then
            Me.tvCategoriaClientes = New TreeView()
            If selecTodosNinguno Then
                Me.AddLinkLabelsTodosNingunoCategoriaCliente()
            End If
            With Me.tvCategoriaClientes
                .CheckBoxes = True
                .BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
                .BorderStyle = BorderStyle.None
                .LineColor = System.Drawing.Color.White
                .ShowNodeToolTips = True
                .ForeColor = System.Drawing.Color.White
                .Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
                .Location = New Point(X, Y + 25)
                .Name = "tvCategoriaClientes"
                .Size = New Size(spcIzq.Panel1.Width - 5, height)
                .Nodes.Clear()
                ArmarArbolCategoriaClientes(tvCategoriaClientes, agregarSinCat)
                .Visible = True
                AddHandler Me.tvCategoriaClientes.AfterCheck, AddressOf Me.tvCategoriaClientes_AfterCheck
                Y += 25 + tvCategoriaClientes.Height
                spcIzq.Panel1.Controls.Add(Me.tvCategoriaClientes)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Same recursive parent-to-descendants cascade as tvRubros_AfterCheck, for the
    ''' customer-category tree.
    ''' </summary>
    Private Sub tvCategoriaClientes_AfterCheck(sender As Object, e As TreeViewEventArgs)
        For Each hijo As TreeNode In e.Node.Nodes
            hijo.Checked = e.Node.Checked
        Next
    End Sub

    ''' <summary>
    ''' Checks or unchecks every top-level category depending on which link was clicked; the
    ''' AfterCheck cascade handles the rest of the tree.
    ''' </summary>
    Private Sub lklCatClientes_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        If Me.tvCategoriaClientes IsNot Nothing AndAlso Me.llblTodosTVCategoriaClientes IsNot Nothing AndAlso Me.llblNingunoTVCategoriaClientes IsNot Nothing Then
            Dim _check As Boolean = sender Is Me.llblTodosTVCategoriaClientes
            'Repito lo mismo para todos los nodos padre del TreeView y sus respectivos nodos hijo
            For Each nodoRubro As TreeNode In Me.tvCategoriaClientes.Nodes
                nodoRubro.Checked = _check
            Next
        End If
    End Sub
#End Region

#Region "AddLinkLabelsTodosNingunoCategoriaClienyte"


    Sub AddLinkLabelsTodosNingunoCategoriaCliente()
        'Creo los 2 link label que esta wacho
        If Me.llblTodosTVCategoriaClientes Is Nothing Then
            Me.llblTodosTVCategoriaClientes = New LinkLabel()
            With Me.llblTodosTVCategoriaClientes
                .Text = "Todos"
                .Name = "lblTodosTVCategoriaClientes"
                .Location = New Point(X, (Y + 8))
                .Visible = True
                .AutoSize = True
                AddHandler Me.llblTodosTVCategoriaClientes.LinkClicked, AddressOf Me.lklCatClientes_LinkClicked
            End With
            spcIzq.Panel1.Controls.Add(Me.llblTodosTVCategoriaClientes)
        End If
        If Me.llblNingunoTVCategoriaClientes Is Nothing Then
            Me.llblNingunoTVCategoriaClientes = New LinkLabel()
            With Me.llblNingunoTVCategoriaClientes
                .Text = "Ninguno"
                .Name = "llblNingunoTVCategoriaClientes"
                .Location = New Point(X + Me.llblTodosTVCategoriaClientes.Height + 30, (Y + 8))
                .Visible = True
                .AutoSize = True
                AddHandler Me.llblNingunoTVCategoriaClientes.LinkClicked, AddressOf Me.lklCatClientes_LinkClicked
            End With
            spcIzq.Panel1.Controls.Add(Me.llblNingunoTVCategoriaClientes)
        End If
    End Sub


#End Region

#End Region

End Class
