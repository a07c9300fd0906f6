Imports modEntities
Imports modEstilos
Imports modFunciones

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

    Protected WithEvents btnAceptar As Button

    ''' <summary>
    ''' Builds the category tree only once; later calls do nothing, whatever arguments they pass.
    ''' The All/None links go in before the tree so they sit on the row above it, at Y + 8, while
    ''' the tree starts at Y + 25.
    ''' </summary>
    Public Sub SelectorRubros(Optional Checked As Boolean = False, Optional selecTodosNinguno As Boolean = True, Optional height As Integer = 200)
        If tvRubros Is Nothing Then

            tvRubros = New TreeView

            If selecTodosNinguno Then
                AddLinkLabelsTodosNinguno()
            End If

            With tvRubros
                .CheckBoxes = True
                .BackColor = Color.FromArgb(64, 64, 64)
                .BorderStyle = Windows.Forms.BorderStyle.None
                .LineColor = Color.White
                .ShowNodeToolTips = True
                .ForeColor = Color.White
                .Font = New Font("Verdana", 9, FontStyle.Regular, GraphicsUnit.Point, 0)
                .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
                .Location = New Point(X, Y + 25)
                .Name = "tvRubros"
                .Size = New Size(spcIzq.Panel1.Width - 5, height)
                .Nodes.Clear()
                ClsRubro.ArmarArbolRubros(tvRubros, ClsEnumerados.Instancia.lst_Rubro, Checked)
                .Visible = True
                ' The handler is attached after the nodes are built, so the initial Checked values
                ' set while building do not cascade to children.
                AddHandler .AfterCheck, AddressOf tvRubros_AfterCheck

                Y += 25 + tvRubros.Height

                spcIzq.Panel1.Controls.Add(tvRubros)

            End With
        End If
    End Sub

    ''' <summary>
    ''' Setting a child's Checked raises AfterCheck again for that child, so one click checks or
    ''' unchecks the whole subtree below it.
    ''' </summary>
    Private Sub tvRubros_AfterCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        For Each nodo As TreeNode In e.Node.Nodes
            nodo.Checked = e.Node.Checked
        Next
    End Sub

    Protected WithEvents tvCategoriaClientes As TreeView

    Public Sub SelectorCategoriaClientes(Optional selecTodosNinguno As Boolean = True, Optional agregarSinCat As Boolean = False, Optional height As Integer = 200)
        If tvCategoriaClientes Is Nothing Then

            tvCategoriaClientes = New TreeView

            If selecTodosNinguno Then
                AddLinkLabelsTodosNingunoCategoriaCliente()
            End If

            With tvCategoriaClientes
                .CheckBoxes = True
                .BackColor = Color.FromArgb(64, 64, 64)
                .BorderStyle = Windows.Forms.BorderStyle.None
                .LineColor = Color.White
                .ShowNodeToolTips = True
                .ForeColor = Color.White
                .Font = New Font("Verdana", 9, FontStyle.Regular, GraphicsUnit.Point, 0)
                .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
                .Location = New Point(X, Y + 25)
                .Name = "tvCategoriaClientes"
                .Size = New Size(spcIzq.Panel1.Width - 5, height)
                .Nodes.Clear()
                ArmarArbolCategoriaClientes(tvCategoriaClientes, agregarSinCat)
                .Visible = True
                AddHandler .AfterCheck, AddressOf tvCategoriaClientes_AfterCheck
                Y += 25 + tvCategoriaClientes.Height

                spcIzq.Panel1.Controls.Add(tvCategoriaClientes)

            End With
        End If

    End Sub

    Private Sub tvCategoriaClientes_AfterCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        For Each nodo As TreeNode In e.Node.Nodes
            nodo.Checked = e.Node.Checked
        Next
    End Sub

    Private Sub lklCatClientes_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        If tvCategoriaClientes IsNot Nothing AndAlso llblTodosTVCategoriaClientes IsNot Nothing AndAlso llblNingunoTVCategoriaClientes IsNot Nothing Then
            Dim checkStatus As Boolean = (sender Is llblTodosTVCategoriaClientes)

            For Each node As TreeNode In tvCategoriaClientes.Nodes
                node.Checked = checkStatus
            Next
        End If
    End Sub

    Protected WithEvents llblTodosTVCategoriaClientes As LinkLabel
    Protected WithEvents llblNingunoTVCategoriaClientes As LinkLabel

    ''' <summary>
    ''' Only places the two links and does not advance Y; the tree that follows leaves room for them
    ''' by starting at Y + 25.
    ''' </summary>
    Public Sub AddLinkLabelsTodosNingunoCategoriaCliente()
        If llblTodosTVCategoriaClientes Is Nothing Then


            llblTodosTVCategoriaClientes = New LinkLabel
            With llblTodosTVCategoriaClientes
                .Text = "Todos"
                .Name = "lblTodosTVCategoriaClientes"
                .Location = New Point(X, Y + 8)
                .Visible = True
                .AutoSize = True
                AddHandler .LinkClicked, AddressOf lklCatClientes_LinkClicked
                spcIzq.Panel1.Controls.Add(llblTodosTVCategoriaClientes)
            End With
        End If

        If llblNingunoTVCategoriaClientes Is Nothing Then

            llblNingunoTVCategoriaClientes = New LinkLabel
            With llblNingunoTVCategoriaClientes
                .Text = "Ninguno"
                .Name = "llblNingunoTVCategoriaClientes"
                .Location = New Point(X + llblTodosTVCategoriaClientes.Height + 30, Y + 8)
                .Visible = True
                .AutoSize = True
                AddHandler .LinkClicked, AddressOf lklCatClientes_LinkClicked
                spcIzq.Panel1.Controls.Add(llblNingunoTVCategoriaClientes)
            End With
        End If

    End Sub

    ''' <summary>
    ''' With agregarSinCat, a "SIN CATEGORIA" entry goes first, ahead of the sorted categories. It
    ''' is a new cliente_categoria with only categoria filled in. Each node's Tag holds the category
    ''' object that getCategoriasClientesSeleccionados reads back.
    ''' </summary>
    Public Shared Sub ArmarArbolCategoriaClientes(ByVal TrV As TreeView, Optional agregarSinCat As Boolean = False)
        Dim x As TreeNode
        Dim lst As New List(Of cliente_categoria)
        If agregarSinCat Then
            Dim c As New cliente_categoria
            c.categoria = "SIN CATEGORIA"
            lst.Add(c)
        End If
        lst.AddRange(ClsVariablesSesion.Instancia.Usuario.vLstClienteCategoria.OrderBy(Function(c) c.vNombreCompleto).ToList)
        For Each c As cliente_categoria In lst
            x = New TreeNode
            x.Tag = c
            x.Text = c.categoria
            TrV.Nodes.Add(x)
        Next
    End Sub

    Protected WithEvents trvTiposFactura As TreeView
    ''' <summary>
    ''' compra Nothing shows every invoice type, True shows only the purchase types and False shows
    ''' the rest. Like the other selectors, it is built only once.
    ''' </summary>
    Public Sub SelectorTiposFactura(compra As Boolean?)
        If trvTiposFactura Is Nothing Then
            trvTiposFactura = New TreeView

            With trvTiposFactura
                .CheckBoxes = True
                .BackColor = Color.FromArgb(64, 64, 64)
                .BorderStyle = Windows.Forms.BorderStyle.None
                .LineColor = Color.White
                .ShowNodeToolTips = True
                .ForeColor = Color.White
                .Font = New Font("Verdana", 9, FontStyle.Regular, GraphicsUnit.Point, 0)
                .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
                .Location = New Point(X, Y + 70)
                .Name = "trvTiposFactura"
                .Size = New Size(spcIzq.Panel1.Width, 10)
                .Nodes.Clear()
                ArmarArbolTiposFactura(trvTiposFactura, compra)
                .Visible = True
                AddHandler .AfterCheck, AddressOf trvTiposFactura_AfterCheck

                Y += 25


                spcIzq.Panel1.Controls.Add(trvTiposFactura)

            End With
        End If
    End Sub

    ''' <summary>
    ''' The split is a case-sensitive substring test on "COMPRA". For example, with the types
    ''' "FACTURA COMPRA" and "FACTURA VENTA", True keeps the first and False keeps the second.
    ''' </summary>
    Public Shared Sub ArmarArbolTiposFactura(ByVal TrV As TreeView, compra As Boolean?)
        Dim x As TreeNode
        Dim lst As New List(Of String)
        If compra Is Nothing Then
            lst = ClsEnumerados.Instancia.lst_Factura_Operacion
        Else
            If compra = True Then
                lst = ClsEnumerados.Instancia.lst_Factura_Operacion.FindAll(Function(t) t.Contains("COMPRA"))
            Else
                lst = ClsEnumerados.Instancia.lst_Factura_Operacion.FindAll(Function(t) Not t.Contains("COMPRA"))
            End If
        End If

        For Each c As String In lst
            x = New TreeNode
            x.Tag = c
            x.Text = c
            TrV.Nodes.Add(x)
        Next
    End Sub

    Private Sub trvTiposFactura_AfterCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        For Each nodo As TreeNode In e.Node.Nodes
            nodo.Checked = e.Node.Checked
        Next
    End Sub

    ''' <summary>
    ''' The public overload takes the TreeView and the private one takes a TreeNode. Together they
    ''' walk the tree depth first and return checked tags with each parent ahead of its children.
    ''' </summary>
    Public Shared Function getTiposFacturaSeleccionados(ByVal TrV As TreeView) As List(Of String)
        getTiposFacturaSeleccionados = New List(Of String)

        For Each n As TreeNode In TrV.Nodes

            getTiposFacturaSeleccionados.AddRange(getTiposFacturaSeleccionados(n))

        Next

    End Function

    Private Shared Function getTiposFacturaSeleccionados(ByVal n As TreeNode) As List(Of String)
        getTiposFacturaSeleccionados = New List(Of String)
        Dim Tipos_facturaSeleccionado As String

        If n.Checked Then
            ' The Tag holds the same string as Text, as set in ArmarArbolTiposFactura.
            Tipos_facturaSeleccionado = n.Tag
            getTiposFacturaSeleccionados.Add(Tipos_facturaSeleccionado)
        End If

        If n.Nodes.Count <> 0 Then

            For Each n2 As TreeNode In n.Nodes
                getTiposFacturaSeleccionados.AddRange(getTiposFacturaSeleccionados(n2))
            Next

        End If

    End Function

    Public Shared Function getCategoriasClientesSeleccionados(ByVal TrV As TreeView) As List(Of cliente_categoria)
        getCategoriasClientesSeleccionados = New List(Of cliente_categoria)

        For Each n As TreeNode In TrV.Nodes

            getCategoriasClientesSeleccionados.AddRange(getCategoriasClienteSeleccionados(n))

        Next

    End Function

    ''' <summary>
    ''' A checked node's Tag must be a cliente_categoria, or the CType cast throws.
    ''' </summary>
    Private Shared Function getCategoriasClienteSeleccionados(ByVal n As TreeNode) As List(Of cliente_categoria)
        getCategoriasClienteSeleccionados = New List(Of cliente_categoria)
        If n.Checked Then
            Dim c_c = CType(n.Tag, cliente_categoria)
            getCategoriasClienteSeleccionados.Add(c_c)
        End If

        If n.Nodes.Count > 0 Then
            For Each n2 As TreeNode In n.Nodes
                getCategoriasClienteSeleccionados.AddRange(getTiposFacturaSeleccionados(n2))
            Next
        End If

    End Function


    Protected Sub CheckedListBoxMarcas()
        If clbMarca Is Nothing Then
            '////////Marca
            Me.lblMarca = New Label
            With Me.lblMarca
                .Location = New Point(X, Y + 25)
                .Text = "Marca:"
                .Visible = True
                Me.spcIzq.Panel1.Controls.Add(Me.lblMarca)
            End With
            Y += 25

            Me.clbMarca = New CheckedListBox
            With Me.clbMarca
                .FormattingEnabled = True
                .Location = New System.Drawing.Point(X, Y + 25)
                .Name = "cbxUsuarios"
                .Size = New System.Drawing.Size(155, 100)
                .TabIndex = 10
                .DisplayMember = "descripcion"
                .ValueMember = "id"
                ' Lists only brands whose pertenece contains "PRODUCTO"; the check boxes show
                ' descripcion and are keyed by id.
                .DataSource = ClsEnumerados.Instancia.lstMarca.FindAll(Function(x) x.pertenece.Contains("PRODUCTO"))
                .Visible = True
                Y += 25
                Me.spcIzq.Panel1.Controls.Add(Me.clbMarca)
            End With
        End If
    End Sub

    Protected Sub CheckedListBoxSucursales()
        If clbSucurales Is Nothing Then
            Me.lblSucursal = New Label
            With Me.lblSucursal
                .Location = New Point(X, Y + 25)
                .Text = "Sucursales:"
                .Visible = True
                Me.spcIzq.Panel1.Controls.Add(Me.lblSucursal)
            End With
            Y += 23

            Me.clbSucurales = New CheckedListBox
            With Me.clbSucurales
                .FormattingEnabled = True
                .Location = New System.Drawing.Point(X, Y + 25)
                .Name = "clbSucuraless"
                .CheckOnClick = True
                .Size = New System.Drawing.Size(155, 100)
                .TabIndex = 10
                .DisplayMember = "nombre"
                .ValueMember = "id"
                ' Only branches with login appear, ordered by nro. The branch of the current
                ' session is pre-checked when it is among them; otherwise nothing starts checked.
                .DataSource = ClsVariablesSesion.Instancia.Empresa.SucursalesConLogin.OrderBy(Function(x) x.nro).ToList

                Dim selectedIndex As Integer = -1

                For Each item In .Items
                    If CType(item, sucursal).id = ClsVariablesSesion.Instancia.Sucursal.id Then
                        selectedIndex = .Items.IndexOf(item)
                        Exit For
                    End If
                Next

                If selectedIndex > -1 Then
                    .SetItemChecked(selectedIndex, True)
                End If

                .Visible = True

                Y += 25 + clbSucurales.Height
                Me.spcIzq.Panel1.Controls.Add(Me.clbSucurales)

            End With
        End If
    End Sub

    Protected Sub CheckedListBoxPuntosVenta()
        If clbPuntosVenta Is Nothing Then

            Me.lblPtoVenta = New Label
            With Me.lblPtoVenta
                .Location = New Point(X, Y + 25)
                .Text = "Ptos. Vta.:"
                .Visible = True
                Me.spcIzq.Panel1.Controls.Add(Me.lblPtoVenta)
            End With
            Y += 25

            Me.clbPuntosVenta = New CheckedListBox
            With Me.clbPuntosVenta
                .FormattingEnabled = True
                .Location = New System.Drawing.Point(X, Y + 25)
                .Name = "clbPuntosVenta"
                .CheckOnClick = True
                ' The width follows the outer split panel rather than spcIzq, leaving a 10 px
                ' margin.
                .Size = New System.Drawing.Size(SplitContainer1.Panel1.Size.Width - 10, 200)
                .TabIndex = 10
                .DisplayMember = "vDescripcionNro"
                .ValueMember = "id"
                ' Only points of sale flagged conciliado are offered.
                .DataSource = ClsEnumerados.Instancia.lstPtoVta.Where(Function(p) p.conciliado).ToList

                Dim selectedIndex As Integer = -1

                If selectedIndex > -1 Then
                    .SetItemChecked(selectedIndex, True)
                End If

                .Visible = True
                Y += 25

                Me.spcIzq.Panel1.Controls.Add(Me.clbPuntosVenta)

            End With
        End If
    End Sub

    ''' <summary>
    ''' Adds the locality, agreement and seller filters, which share one ErrorProvider.
    ''' </summary>
    Protected Sub AgrFiltrosClientesBelvitix()
        Dim conn As MySql.Data.MySqlClient.MySqlConnection = ClsVariablesSesion.Instancia.getConn
        Dim erp As New ErrorProvider(Me)


        filLocalidadesBelvitix = New ListaFiltroBelvitix("clbLocalidadesBelvitix", "Localidad", "nombre", ClsFiltrosClientesBelvitix.ListarLocalidades(conn), erp)
        filConveniosBelvitix = New ListaFiltroBelvitix("clbConveniosBelvitix", "Convenio", "nombre", ClsFiltrosClientesBelvitix.ListarConvenios(conn), erp)
        ' Sellers are active users whose roles contain "VENDEDOR" in any letter case, sorted by
        ' ApeyNom.
        Dim lstVendedores = ClsEnumerados.Instancia.lst_Usuario.
            Where(Function(u) u.activo AndAlso u.vRoles.ToUpper.Contains("VENDEDOR")).
            OrderBy(Function(u) u.ApeyNom).
            ToList
        filVendedoresBelvitix = New ListaFiltroBelvitix("clbVendedoresBelvitix", "Vendedor", "ApeyNom", lstVendedores, erp)

        lstFiltrosBelvitix = New List(Of ListaFiltroBelvitix) From {filLocalidadesBelvitix, filConveniosBelvitix, filVendedoresBelvitix}

        ' Each filter takes two tab stops, search box and then list, so the order runs 1 to 6 over
        ' the three filters.
        Dim indiceTab = 1
        For Each fil In lstFiltrosBelvitix
            spcIzq.Panel1.Controls.AddRange({fil.lbl, fil.lklTodos, fil.lklNinguno, fil.txtBuscar, fil.clb})
            fil.txtBuscar.TabIndex = indiceTab
            fil.clb.TabIndex = indiceTab + 1
            indiceTab = indiceTab + 2

            ' Expanding or collapsing one filter changes the height of the others' area, so the
            ' whole block is laid out again.
            AddHandler fil.CambioExpandido, Sub() AcomodarFiltrosClientesBelvitix()
        Next
        ' Records where this block starts; the relayout stacks the filters from here instead of
        ' moving Y.
        yFiltrosBelvitix = CInt(Y)

        ' This is the widest the left panel can be while Panel2 keeps its minimum width. For
        ' example, width 800, Panel2MinSize 400 and splitter 4 give 395, so a splitter at 200
        ' moves to Min(320, 395) = 320.
        Dim anchSpcDisp = SplitContainer1.Width - SplitContainer1.Panel2MinSize - SplitContainer1.SplitterWidth - 1
        If anchSpcDisp > SplitContainer1.SplitterDistance Then
            SplitContainer1.SplitterDistance = Math.Min(ANCHO_PANEL_FILTROS_BELVITIX, anchSpcDisp)
        End If

        ' Anchored to the top left so the buttons keep their place when the wider panel and the
        ' relayout change sizes.
        btnAceptar.Anchor = AnchorStyles.Left Or AnchorStyles.Top
        btnCancelar.Anchor = AnchorStyles.Left Or AnchorStyles.Top

        ' Expanded filters can grow taller than the panel; scrolling keeps them reachable.
        spcIzq.Panel1.AutoScroll = True
        AddHandler spcIzq.Panel1.Resize, Sub(s, e) AcomodarFiltrosClientesBelvitix()

        AcomodarFiltrosClientesBelvitix()
    End Sub

End Class
