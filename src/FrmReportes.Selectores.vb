' Builds the filter controls in the left panel of the report form: check-box trees for rubros,
' client categories and invoice types, checked lists for brands, branches and sale points, and a
' block of searchable filter lists that is laid out again when the panel changes size. Most
' builders create their controls only once and place them at the shared X and a running Y offset,
' which they advance, so the order of builder calls sets the vertical stacking. The tree
' AfterCheck handlers push a node's check state down to its children. Shared readers walk the
' trees and collect the Tags of checked nodes. Other readers turn combo text, a session parameter,
' dates and checked items into nullable booleans, lists or filter objects for the reports, and the
' date loader throws when the first date is outside the role's allowed range.
Imports System.Math
Imports modEntities
Imports modEstilos
Imports modFunciones

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The filter layout methods below read this button's height and set its Top, so it must exist
    ''' before they run.
    ''' </summary>
    Protected WithEvents btnAceptar As Button

    ''' <summary>
    ''' Builds the rubros tree once; a later call does nothing because tvRubros is no longer
    ''' Nothing. The tree is placed 25 pixels below the current Y and filled by
    ''' ClsRubro.ArmarArbolRubros, which receives Checked. Y then advances by 25 plus the tree
    ''' height: with Y at 100 and the default height, Y ends at 325.
    ''' </summary>
    Public Sub SelectorRubros(Optional Checked As Boolean = False, Optional selecTodosNinguno As Boolean = True, Optional height As Integer = 200)
        If tvRubros Is Nothing Then

            tvRubros = New TreeView

            ' Called before Y is advanced, so anything it places at the current Y lands in the
            ' 25-pixel gap above the tree.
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
                ' The handler is attached only after the nodes are built, so filling the tree does
                ' not start the child cascade.
                AddHandler .AfterCheck, AddressOf tvRubros_AfterCheck

                Y += 25 + tvRubros.Height

                spcIzq.Panel1.Controls.Add(tvRubros)

            End With
        End If
    End Sub

    ''' <summary>
    ''' Copies the node's state to its direct children. Each child's change raises AfterCheck again,
    ''' so the state reaches every descendant. Changing a child never updates its parent.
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
                ' Reserves the link row plus the tree. With Y at 100 and a height of 200, Y
                ' becomes 325.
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
    ''' Each link is created only if it is missing, so repeated calls add nothing. Both are placed
    ''' at Y+8 without moving Y, which puts them in the space the category tree leaves above itself.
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
    ''' Shared, so it can fill any TreeView. It adds one flat level of nodes, and each node's Tag
    ''' holds its cliente_categoria, which the readers below cast back. It does not clear existing
    ''' nodes, so the caller clears first.
    ''' </summary>
    Public Shared Sub ArmarArbolCategoriaClientes(ByVal TrV As TreeView, Optional agregarSinCat As Boolean = False)
        Dim x As TreeNode
        Dim lst As New List(Of cliente_categoria)
        If agregarSinCat Then
            ' This synthetic entry is a new cliente_categoria with only categoria set; its other
            ' fields keep their defaults.
            Dim c As New cliente_categoria
            c.categoria = "SIN CATEGORIA"
            lst.Add(c)
        End If
        ' Sorted by vNombreCompleto, although the node text shows categoria, so the visible order
        ' need not be alphabetical by text.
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
    ''' Builds the invoice-type tree once. It is placed at Y+70, 10 pixels tall and as wide as the
    ''' panel, and its anchors let it stretch with the panel. Y advances by only 25, whatever the
    ''' tree height.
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
    ''' compra Nothing keeps every operation type. True keeps the entries containing "COMPRA", and
    ''' False keeps the rest. The match is an ordinal, case-sensitive substring test. Each node
    ''' carries the same string as Tag and Text, which getTiposFacturaSeleccionados returns.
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
    ''' Returns a new list, empty for an empty tree and never Nothing. It walks the roots in order
    ''' and takes each subtree from the TreeNode overload, so a node comes before its descendants.
    ''' </summary>
    Public Shared Function getTiposFacturaSeleccionados(ByVal TrV As TreeView) As List(Of String)
        getTiposFacturaSeleccionados = New List(Of String)

        For Each n As TreeNode In TrV.Nodes

            getTiposFacturaSeleccionados.AddRange(getTiposFacturaSeleccionados(n))

        Next

    End Function

    ''' <summary>
    ''' Overload chosen by parameter type. A checked node is added even if its parent is unchecked,
    ''' and an unchecked node still lets its checked descendants through. The Tag goes into a String
    ''' by implicit conversion.
    ''' </summary>
    Private Shared Function getTiposFacturaSeleccionados(ByVal n As TreeNode) As List(Of String)
        getTiposFacturaSeleccionados = New List(Of String)
        Dim Tipos_facturaSeleccionado As String

        If n.Checked Then
            Tipos_facturaSeleccionado = n.Tag
            getTiposFacturaSeleccionados.Add(Tipos_facturaSeleccionado)
        End If

        If n.Nodes.Count <> 0 Then

            For Each n2 As TreeNode In n.Nodes
                getTiposFacturaSeleccionados.AddRange(getTiposFacturaSeleccionados(n2))
            Next

        End If

    End Function

    ''' <summary>
    ''' Collects the cliente_categoria objects of checked nodes in tree order. The Tag cast means
    ''' the tree must be one built by ArmarArbolCategoriaClientes, whose nodes are all top-level.
    ''' </summary>
    Public Shared Function getCategoriasClientesSeleccionados(ByVal TrV As TreeView) As List(Of cliente_categoria)
        getCategoriasClientesSeleccionados = New List(Of cliente_categoria)

        For Each n As TreeNode In TrV.Nodes

            getCategoriasClientesSeleccionados.AddRange(getCategoriasClienteSeleccionados(n))

        Next

    End Function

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


    ''' <summary>
    ''' Builds the brand label and list once. Only brands whose pertenece contains "PRODUCTO" are
    ''' listed, showing descripcion and bound to id. Y advances 25 for the label and 25 for the
    ''' list, not by the list's 100-pixel height.
    ''' </summary>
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
                .DataSource = ClsEnumerados.Instancia.lstMarca.FindAll(Function(x) x.pertenece.Contains("PRODUCTO"))
                .Visible = True
                Y += 25
                Me.spcIzq.Panel1.Controls.Add(Me.clbMarca)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Builds the branch label and list once and pre-checks the session's branch. With Y at 100,
    ''' the label sits at 125, Y becomes 123, the list sits at 148, and Y ends at 123 + 25 + 100 =
    ''' 248. CheckOnClick lets a single click toggle an item.
    ''' </summary>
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
                ' The list joins the panel before DataSource is set, which gives it a
                ' BindingContext so Items are filled at once for the pre-check loop below.
                Me.spcIzq.Panel1.Controls.Add(Me.clbSucurales)
                .DataSource = ClsVariablesSesion.Instancia.Empresa.SucursalesConLogin.OrderBy(Function(x) x.nro).ToList

                Dim selectedIndex As Integer = -1

                ' Matches by id rather than by reference, since the list holds objects from the
                ' company's branch list. If the session branch is not among the branches with
                ' login, nothing is pre-checked.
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

            End With
        End If
    End Sub

    ''' <summary>
    ''' Builds the sale-point label and list once. Only sale points with conciliado set are listed,
    ''' showing vDescripcionNro. The width follows SplitContainer1's first panel less 10, and Y
    ''' advances 25 for the label and 25 for the list.
    ''' </summary>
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
                .Size = New System.Drawing.Size(SplitContainer1.Panel1.Size.Width - 10, 200)
                .TabIndex = 10
                .DisplayMember = "vDescripcionNro"
                .ValueMember = "id"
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
    ''' Builds three filter lists sharing one ErrorProvider: localities and covenants loaded through
    ''' the session connection, and sellers. It adds each filter's five controls to the panel,
    ''' records where the block starts, widens the left side of SplitContainer1 when there is room,
    ''' and lays everything out. Layout runs again whenever a filter expands or collapses or the
    ''' panel resizes.
    ''' </summary>
    Protected Sub AgrFiltrosClientesBelvitix()
        Dim conn As MySql.Data.MySqlClient.MySqlConnection = ClsVariablesSesion.Instancia.getConn
        Dim erp As New ErrorProvider(Me)


        filLocalidadesBelvitix = New ListaFiltroBelvitix("clbLocalidadesBelvitix", "Localidad", "nombre", ClsFiltrosClientesBelvitix.ListarLocalidades(conn), erp)
        filConveniosBelvitix = New ListaFiltroBelvitix("clbConveniosBelvitix", "Convenio", "nombre", ClsFiltrosClientesBelvitix.ListarConvenios(conn), erp)
        ' Only active users whose roles contain "VENDEDOR" in any letter case, ordered by ApeyNom.
        Dim lstVendedores = ClsEnumerados.Instancia.lst_Usuario.
            Where(Function(u) u.activo AndAlso u.vRoles.ToUpper.Contains("VENDEDOR")).
            OrderBy(Function(u) u.ApeyNom).
            ToList
        filVendedoresBelvitix = New ListaFiltroBelvitix("clbVendedoresBelvitix", "Vendedor", "ApeyNom", lstVendedores, erp)

        lstFiltrosBelvitix = New List(Of ListaFiltroBelvitix) From {filLocalidadesBelvitix, filConveniosBelvitix, filVendedoresBelvitix}

        ' Tab order goes in pairs, search box then list: txtBuscar 1 and clb 2 for the first
        ' filter, 3 and 4 for the next, 5 and 6 for the last.
        Dim indiceTab = 1
        For Each fil In lstFiltrosBelvitix
            spcIzq.Panel1.Controls.AddRange({fil.lbl, fil.lklTodos, fil.lklNinguno, fil.txtBuscar, fil.clb})
            fil.txtBuscar.TabIndex = indiceTab
            fil.clb.TabIndex = indiceTab + 1
            indiceTab = indiceTab + 2

            AddHandler fil.CambioExpandido, Sub() AcomodarFiltrosClientesBelvitix()
        Next
        ' The logical, unscrolled top of the filter block. Y itself is not advanced here, because
        ' AcomodarFiltrosClientesBelvitix places everything from this value.
        yFiltrosBelvitix = CInt(Y)

        ' Width the splitter could reach while the right panel keeps its minimum. For a 1000-wide
        ' container, a 300 minimum and a 4-wide splitter this is 695. It moves only if that
        ' exceeds the current distance, and then to the smaller of ANCHO_PANEL_FILTROS_BELVITIX
        ' and 695.
        Dim anchSpcDisp = SplitContainer1.Width - SplitContainer1.Panel2MinSize - SplitContainer1.SplitterWidth - 1
        If anchSpcDisp > SplitContainer1.SplitterDistance Then
            SplitContainer1.SplitterDistance = Math.Min(ANCHO_PANEL_FILTROS_BELVITIX, anchSpcDisp)
        End If

        ' Top-left anchoring stops panel resizes from moving the buttons away from the Top that
        ' the layout assigns.
        btnAceptar.Anchor = AnchorStyles.Left Or AnchorStyles.Top
        btnCancelar.Anchor = AnchorStyles.Left Or AnchorStyles.Top

        ' Lets the panel scroll when the stacked filters and buttons are taller than the panel.
        spcIzq.Panel1.AutoScroll = True
        AddHandler spcIzq.Panel1.Resize, Sub(s, e) AcomodarFiltrosClientesBelvitix()

        AcomodarFiltrosClientesBelvitix()
    End Sub

    ''' <summary>
    ''' Places the filters one under another and the buttons under them. It returns at once if the
    ''' filters were never built. With no filter expanded, each filter gets the minimum height of
    ''' 60.
    ''' </summary>
    Private Sub AcomodarFiltrosClientesBelvitix()
        If lstFiltrosBelvitix Is Nothing Then Exit Sub
        Dim spc = spcIzq.Panel1
        Dim cantFiltros As Integer = lstFiltrosBelvitix.Count
        Dim cantFiltrosExpandidos As Integer = lstFiltrosBelvitix.Where(Function(f) f.Expandido).Count

        ' Width for each filter: the client width less the left offset X, the right padding and a
        ' 15-pixel margin.
        Dim anchoDisp As Integer = spc.ClientSize.Width - X - spc.Padding.Right - 15
        ' Room reserved for the buttons: an 8-pixel gap above, the button, and 8 below.
        Dim altoDispBotones As Integer = 8 + btnAceptar.Height + 8
        Dim altoFilMin As Integer = 60

        If cantFiltrosExpandidos > 0 Then
            Dim altoBtnExpandir As Integer = 36 * cantFiltros - 10
            ' Uses the first filter's AltoSinLista for every expanded filter.
            Dim altoListasMin As Integer = (lstFiltrosBelvitix(0).AltoSinLista - 26) * cantFiltrosExpandidos
            ' Splits the height left under the filters evenly among the expanded ones, with
            ' integer division and a floor of 60. For example, a panel 600 high, yFiltrosBelvitix
            ' 100, a 23-high button, 3 filters, 2 of them expanded and AltoSinLista 66 give (600 -
            ' 100 - 39 - 98 - 80) \ 2 = 141.
            altoFilMin = Max(altoFilMin, (spc.ClientSize.Height - yFiltrosBelvitix - altoDispBotones - altoBtnExpandir - altoListasMin) \ cantFiltrosExpandidos)
        End If

        ' Layout is suspended so that all the moves below cause a single relayout.
        spc.SuspendLayout()

        ' AutoScrollPosition.Y is zero or negative, so adding it turns the logical top into a
        ' client coordinate. A logical 100 with the panel scrolled 40 down gives 60.
        Dim yAbs As Integer = yFiltrosBelvitix + spc.AutoScrollPosition.Y
        For Each fil In lstFiltrosBelvitix
            fil.Acomodar(X, yAbs, anchoDisp, altoFilMin)
            yAbs = fil.Bottom + 10
        Next

        ' Subtracting 10 removes the gap added after the last filter, so the buttons sit 8 pixels
        ' below its Bottom.
        btnAceptar.Top = yAbs - 10 + 8
        btnCancelar.Top = btnAceptar.Top

        spc.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Must run after the builders have advanced Y, since the buttons are placed at the final Y.
    ''' </summary>
    Private Sub UbicarBotonesDebajoDeFiltros()
        spcIzq.Panel1.AutoScroll = True

        btnAceptar.Anchor = AnchorStyles.Top Or AnchorStyles.Left
        btnCancelar.Anchor = AnchorStyles.Top Or AnchorStyles.Left

        ' Y is a logical offset, so the current scroll offset is added as it is in
        ' AcomodarFiltrosClientesBelvitix.
        btnAceptar.Top = Y + spcIzq.Panel1.AutoScrollPosition.Y
        btnCancelar.Top = btnAceptar.Top
    End Sub

    ''' <summary>
    ''' Reads the dates from panel controls by name. If two controls set the same field, the later
    ''' one in the Controls collection wins. AgrFechaAnio sets only fecha1, FechaAmigable1 sets
    ''' both, and fields with no matching control keep their earlier values.
    ''' </summary>
    Protected Overloads Sub CargarFecha1Fecha2(Optional ByVal soloFecha As Boolean = True)
        For Each ctl As Control In spcIzq.Panel1.Controls
            If ctl.Name = "Fecha1" Then
                fecha1 = DirectCast(ctl, DateTimePicker).Value
            ElseIf ctl.Name = "Fecha2" Then
                fecha2 = DirectCast(ctl, DateTimePicker).Value
            ElseIf ctl.Name = "FechaAmigable1" Then
                fecha1 = DirectCast(ctl, UC_FechaAmigable.UcFechaAmigable).FechaDesde
                fecha2 = DirectCast(ctl, UC_FechaAmigable.UcFechaAmigable).FechaHasta
            ElseIf ctl.Name = "AgrFechaAnio" Then
                fecha1 = DirectCast(ctl, DateTimePicker).Value
            End If
        Next
        ' Drops the time of day, so a date and time becomes midnight of that date.
        If soloFecha Then
            fecha1 = fecha1.Date
            fecha2 = fecha2.Date
        End If

        ' Only fecha1 is checked, and after both fields are assigned, so they keep the new values
        ' even when the exception is thrown.
        If Not rol_restriccion.ValidarFechaConsulta(fecha1) Then
            Throw New FechaFueraDeLimiteException()
        End If
    End Sub

    ''' <summary>
    ''' Applies the role's earliest allowed date to pickers whose names start with "Fecha", which
    ''' covers Fecha1 and Fecha2 but not AgrFechaAnio. A picker whose value is earlier than the new
    ''' MinDate is moved up to it.
    ''' </summary>
    Private Sub LimitarCalendariosConsultaHistorica()
        Dim fMin = rol_restriccion.FechaMinimaConsulta()
        If fMin.HasValue Then
            For Each ctl As Control In spcIzq.Panel1.Controls
                If TypeOf ctl Is DateTimePicker AndAlso ctl.Name.StartsWith("Fecha") Then
                    DirectCast(ctl, DateTimePicker).MinDate = fMin.Value
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Name match ignores letter case and looks only at the panel's direct children. It returns the
    ''' first match, or Nothing if none.
    ''' </summary>
    Private Function GetControl(ByVal nombre As String) As Control
        For Each ctl As Control In spcIzq.Panel1.Controls
            If ctl.Name.ToLower = nombre.ToLower Then
                Return ctl
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' For a visible combo, "SI" gives True, "NO" gives False, and any other text gives Nothing,
    ''' meaning both. If the combo is hidden or missing, REPORTE_DEFECTO decides. Its value is
    ''' tested with Contains and "True" first, so a value containing both words yields True, and
    ''' anything else yields Nothing.
    ''' </summary>
    Protected Function getConciliado() As Boolean?
        Dim conciliado As Boolean?
        If cbxConciliados IsNot Nothing AndAlso cbxConciliados.Visible Then
            Select Case cbxConciliados.Text
                Case "SI"
                    conciliado = True
                Case "NO"
                    conciliado = False
                Case Else
                    conciliado = Nothing
            End Select
        Else
            'El parametro REPORTE_DEFECTO solo aplica para el combo de Conciliados
            Dim valorDefecto As String = parametro.GetValor("REPORTE_DEFECTO", "True", "Por defecto que van a mostrar los reportes, Conciliado, No Conciliado, Ambos. Los parametros validos son, True, False, Nothing")
            If valorDefecto.Contains("True") Then
                conciliado = True
            ElseIf valorDefecto.Contains("False") Then
                conciliado = False
            Else
                conciliado = Nothing
            End If
        End If
        Return conciliado
    End Function

    ''' <summary>
    ''' Same text mapping as getConciliado, but a hidden or missing combo always yields True, with
    ''' no parameter lookup.
    ''' </summary>
    Protected Function getReal() As Boolean?
        Dim ver As Boolean?
        If cbxReal IsNot Nothing AndAlso cbxReal.Visible Then
            Select Case cbxReal.Text
                Case "SI"
                    ver = True
                Case "NO"
                    ver = False
                Case Else
                    ver = Nothing
            End Select
        Else
            ver = True
        End If
        Return ver
    End Function

    ''' <summary>
    ''' Requires CheckedListBoxSucursales to have run first. It returns the checked branches in list
    ''' order, which is by nro, and an empty list when none is checked.
    ''' </summary>
    Protected Function getSucursales() As List(Of sucursal)
        Dim sucursales As New List(Of sucursal)
        For Each i In clbSucurales.CheckedItems
            sucursales.Add(CType(i, sucursal))
        Next
        Return sucursales
    End Function

    ''' <summary>
    ''' Requires CheckedListBoxPuntosVenta to have run first. It returns the checked sale points in
    ''' list order, and an empty list when none is checked.
    ''' </summary>
    Protected Function getPuntosVentaSeleccionados() As List(Of pto_vta)
        Dim puntosVenta As New List(Of pto_vta)
        For Each i In clbPuntosVenta.CheckedItems
            puntosVenta.Add(CType(i, pto_vta))
        Next
        Return puntosVenta
    End Function

    ''' <summary>
    ''' A filter with every item ticked leaves its field at the default, meaning no restriction.
    ''' Otherwise the field gets the ids of the selected options: integer ids for localities, string
    ''' ids for covenants and user ids for sellers.
    ''' </summary>
    Protected Function getFiltrosClientesBelvitix() As ClsFiltrosClientesBelvitix
        Dim filtros As New ClsFiltrosClientesBelvitix

        If Not TodosTildados(filLocalidadesBelvitix) Then
            filtros.localidadIds = filLocalidadesBelvitix.
                Seleccionados(Of ClsFiltrosClientesBelvitix.Opcion(Of Integer))().
                Select(Function(o) o.id).
                ToList()
        End If
        If Not TodosTildados(filConveniosBelvitix) Then
            filtros.convenios = filConveniosBelvitix.
                Seleccionados(Of ClsFiltrosClientesBelvitix.Opcion(Of String))().
                Select(Function(o) o.id).
                ToList()
        End If
        If Not TodosTildados(filVendedoresBelvitix) Then
            filtros.vendedorIds = filVendedoresBelvitix.
                Seleccionados(Of usuario)().
                Select(Function(u) u.id).
                ToList()
        End If

        Return filtros
    End Function

    ''' <summary>
    ''' A filter that was never built counts as fully ticked, so getFiltrosClientesBelvitix leaves
    ''' its field unset.
    ''' </summary>
    Private Shared Function TodosTildados(fil As ListaFiltroBelvitix) As Boolean
        ' b) si se dejan todos sin tildar, tambien se tienen en cuenta todos
        Return fil Is Nothing OrElse fil.TodosTildados
    End Function

    ''' <summary>
    ''' An empty result means every category. The checked categories are returned unless every item
    ''' is checked, one has id 0 and no checked category is flagged obligatorio_como_unida, in which
    ''' case the list is cleared. Five items, all checked and including id 0: with none flagged the
    ''' result is empty; with one flagged all five are returned.
    ''' </summary>
    Private Function getCategoriasClienteFiltro(ByVal clb As CheckedListBox) As List(Of cliente_categoria)
        Dim listaCategorias As New List(Of cliente_categoria)

        'Si el chekedListBox es nothing o no tiene elementos checkeados, se muestran todas las categorias
        If clb Is Nothing OrElse clb.CheckedItems.Count = 0 Then Return listaCategorias

        listaCategorias = clb.CheckedItems.Cast(Of Object)().Select(Function(i) CType(i, cliente_categoria)).ToList

        'Si tengo todos los elementos checkeados o no todos los que obligatoriamente no se repiten, directamente olvida a todas las categorias seleccionadas, olviando a todos los clientes sin categoria
        Dim todosLosRegistrosChekeados As Boolean = False
        If clb.CheckedItems.Count = clb.Items.Count Then
            todosLosRegistrosChekeados = listaCategorias.Exists(Function(cat) cat.id = 0)
        End If

        Dim todasLasCategUnicaEnSeleccion As Boolean = ClsEnumerados.Instancia.lstClienteCategoria().TrueForAll(Function(srcCC) Not (srcCC.obligatorio_como_unida AndAlso listaCategorias.Exists(Function(selCC) selCC.id.Equals(srcCC.id))))

        If todosLosRegistrosChekeados Then
            If todasLasCategUnicaEnSeleccion Then
                listaCategorias.Clear()
            End If
        End If

        Return listaCategorias
    End Function

    ''' <summary>
    ''' Toggles the Conciliados and Real combos and their labels, while the _siempreVisible flags
    ''' keep them shown. Because getConciliado and getReal fall back to defaults when their combo is
    ''' hidden, toggling changes what the reports receive. A label is changed only if GetControl
    ''' finds it by name.
    ''' </summary>
    Private Sub MostrarOcultarFiltros()
        If cbxConciliados IsNot Nothing Then
            cbxConciliados.Visible = _siempreVisibleConciliado OrElse Not cbxConciliados.Visible
            Dim lbl = GetControl("lblConicliados")
            If lbl IsNot Nothing Then lbl.Visible = _siempreVisibleConciliado OrElse Not lbl.Visible
        End If
        If cbxReal IsNot Nothing Then
            cbxReal.Visible = _siempreVisibleReal OrElse Not cbxReal.Visible
            Dim lbl = GetControl("lblReal")
            If lbl IsNot Nothing Then lbl.Visible = _siempreVisibleReal OrElse Not lbl.Visible
        End If
    End Sub

End Class
