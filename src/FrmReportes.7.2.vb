' Builds the filter controls on the left panel of the report form (trees of invoice types and
' client categories, checked lists of brands, branches and points of sale, and date pickers),
' reads the user's choices back out of them, and runs the reports. Each report method works in two
' calls: while inicializar is True it adds its filters and clears the flag, and on the next call
' it reads the filters, checks them and loads a Telerik report into ReportViewer1. The builders
' share the layout cursor X/Y, so the order they are called in sets the vertical stacking. Option
' Compare Text makes = and Select Case string tests case-insensitive, but not String.Contains.
Option Compare Text

Imports System.Linq
Imports System.Windows.Forms
Imports modEntities
Imports Telerik.ReportViewer.WinForms

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds one root node per category, with the entity in Tag, to whatever nodes the tree already
    ''' has. With agregarSinCat the first node is a placeholder entity that has only categoria set.
    ''' </summary>
    Public Shared Sub ArmarArbolCategoriaClientes(TrV As TreeView, Optional agregarSinCat As Boolean = False)
        Dim lst As New List(Of cliente_categoria)
        If agregarSinCat Then
            Dim CatQueNoEs As New cliente_categoria
            CatQueNoEs.categoria = "SIN CATEGORIA"
            lst.Add(CatQueNoEs)
        End If

        ' Sorted by vNombreCompleto although the node text shows categoria, so the displayed order
        ' can differ from alphabetical order of the text.
        lst.AddRange(ClsVariablesSesion.Instancia.Usuario.vLstClienteCategoria.OrderBy(Function(c) c.vNombreCompleto).ToList)

        Dim n As TreeNode

        For Each a In lst
            n = New TreeNode()
            n.Tag = a
            n.Text = a.categoria
            TrV.Nodes.Add(n)
        Next
    End Sub

    ''' <summary>
    ''' Creates the tree only once: a later call finds trvTiposFactura already set and does nothing,
    ''' even with a different compra value. Y moves by 25, while the tree sits at Y+70 and stretches
    ''' with its anchors.
    ''' </summary>
    Public Sub SelectorTiposFactura(compra As Boolean?)
        If trvTiposFactura Is Nothing Then
            trvTiposFactura = New TreeView
            With trvTiposFactura
                .CheckBoxes = True
                .BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
                .BorderStyle = System.Windows.Forms.BorderStyle.None
                .LineColor = System.Drawing.Color.White
                .ShowNodeToolTips = True
                .ForeColor = System.Drawing.Color.White
                .Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                .Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
                .Location = New System.Drawing.Point(X, Y + 70)
                .Name = "trvTiposFactura"
                .Size = New System.Drawing.Size(spcIzq.Panel1.Width, 10)
                .Nodes.Clear()
                ArmarArbolTiposFactura(trvTiposFactura, compra)
                .Visible = True
                AddHandler .AfterCheck, AddressOf trvTiposFactura_AfterCheck
            End With
            Y += 25
            spcIzq.Panel1.Controls.Add(trvTiposFactura)
        End If
    End Sub

    ''' <summary>
    ''' compra picks the list: Nothing gives every operation, True only those containing "COMPRA",
    ''' False the rest. Contains is ordinal, so a value written "compra" in lower case is treated as
    ''' not a purchase. With Nothing the shared enumeration list is iterated directly rather than a
    ''' filtered copy.
    ''' </summary>
    Public Shared Sub ArmarArbolTiposFactura(TrV As TreeView, compra As Boolean?)
        Dim lst As New List(Of String)
        If compra Is Nothing Then
            lst = ClsEnumerados.Instancia.lst_Factura_Operacion
        ElseIf compra Then
            lst = ClsEnumerados.Instancia.lst_Factura_Operacion.FindAll(Function(x) x.Contains("COMPRA"))
        Else
            lst = ClsEnumerados.Instancia.lst_Factura_Operacion.FindAll(Function(x) (Not x.Contains("COMPRA")))
        End If

        Dim n As TreeNode
        For Each a In lst
            n = New TreeNode()
            n.Tag = a
            n.Text = a
            TrV.Nodes.Add(n)
        Next
    End Sub

    ''' <summary>
    ''' Pushes a parent's check state to its children. Setting a child's Checked raises AfterCheck
    ''' again, so the change reaches the whole subtree. The builder above adds root nodes only, so
    ''' for those nodes there is nothing to cascade.
    ''' </summary>
    Private Sub trvTiposFactura_AfterCheck(sender As Object, e As TreeViewEventArgs)
        For Each nodo_hijo As TreeNode In e.Node.Nodes
            nodo_hijo.Checked = e.Node.Checked
        Next
    End Sub

    ''' <summary>
    ''' Returns the Tag strings of every checked node, depth-first in tree order, with a parent
    ''' listed before its children.
    ''' </summary>
    Public Shared Function getTiposFacturaSeleccionados(TrV As TreeView) As List(Of String)
        Dim a As New List(Of String)
        For Each n As TreeNode In TrV.Nodes
            a.AddRange(getTiposFacturaSeleccionados(n))
        Next
        Return a
    End Function

    ''' <summary>
    ''' A checked parent and a checked child both add their own tag, so nested checks give one entry
    ''' per checked node, not one per branch.
    ''' </summary>
    Private Shared Function getTiposFacturaSeleccionados(n As TreeNode) As List(Of String)
        Dim a As New List(Of String)
        If n.Checked Then
            a.Add(CStr(n.Tag))
        End If
        If Not n.Nodes.Count = 0 Then
            For Each n1 As TreeNode In n.Nodes
                a.AddRange(getTiposFacturaSeleccionados(n1))
            Next
        End If
        Return a
    End Function

    ''' <summary>
    ''' Same walk for categories. If the "SIN CATEGORIA" placeholder is checked it is returned as
    ''' well, as an entity holding only categoria.
    ''' </summary>
    Public Shared Function getCategoriasClientesSeleccionados(TrV As TreeView) As List(Of cliente_categoria)
        Dim a As New List(Of cliente_categoria)
        For Each n As TreeNode In TrV.Nodes
            a.AddRange(getCategoriasClienteSeleccionados(n))
        Next
        Return a
    End Function

    Private Shared Function getCategoriasClienteSeleccionados(n As TreeNode) As List(Of cliente_categoria)
        Dim a As New List(Of cliente_categoria)
        If n.Checked Then
            ' Tag is Object and is added to a typed list by implicit conversion; a node whose Tag
            ' is not a cliente_categoria fails here.
            a.Add(n.Tag)
        End If
        If n.Nodes.Count > 0 Then
            For Each n1 As TreeNode In n.Nodes
                a.AddRange(getCategoriasClienteSeleccionados(n1))
            Next
        End If
        Return a
    End Function

    ''' <summary>
    ''' Built once. The label goes at Y+25, then Y moves 25 so the list lands 25 below the label.
    ''' Only brands whose pertenece contains "PRODUCTO" are listed.
    ''' </summary>
    Protected Sub CheckedListBoxMarcas()
        If clbMarca Is Nothing Then
            lblMarca = New Label
            With lblMarca
                .Location = New System.Drawing.Point(X, Y + 25)
                .Text = "Marca:"
                .Visible = True
            End With
            spcIzq.Panel1.Controls.Add(lblMarca)

            Y += 25
            clbMarca = New CheckedListBox
            With clbMarca
                .FormattingEnabled = True
                .Location = New System.Drawing.Point(X, Y + 25)
                .Name = "cbxUsuarios"
                .Size = New System.Drawing.Size(155, 100)
                .TabIndex = 10
                .DisplayMember = "descripcion"
                .ValueMember = "id"
                .DataSource = ClsEnumerados.Instancia.lstMarca.FindAll(Function(x) x.pertenece.Contains("PRODUCTO"))
                .Visible = True
            End With
            Y += 25
            spcIzq.Panel1.Controls.Add(clbMarca)
        End If
    End Sub

    ''' <summary>
    ''' Built once. After binding, the branch of the current session is pre-checked if it is among
    ''' SucursalesConLogin, ordered by nro. Y then moves past the list's full height so the next
    ''' filter does not overlap it.
    ''' </summary>
    Protected Sub CheckedListBoxSucursales()

        If clbSucurales Is Nothing Then
            lblSucursal = New Label
            With lblSucursal
                .Location = New System.Drawing.Point(X, Y + 25)
                .Text = "Sucursales:"
                .Visible = True
            End With
            spcIzq.Panel1.Controls.Add(lblSucursal)

            Y += 23
            clbSucurales = New CheckedListBox
            With clbSucurales
                .FormattingEnabled = True
                .Location = New System.Drawing.Point(X, Y + 25)
                .Name = "clbSucuraless"
                .CheckOnClick = True
                .Size = New System.Drawing.Size(155, 100)
                .TabIndex = 10
                .DisplayMember = "nombre"
                .ValueMember = "id"
                spcIzq.Panel1.Controls.Add(clbSucurales)
                .DataSource = ClsVariablesSesion.Instancia.Empresa.SucursalesConLogin.OrderBy(Function(x) x.nro).ToList
                Dim pos As Integer = -1
                ' Finds the index of the session branch by id. pos stays -1 when that branch is
                ' not in the list, and then nothing is checked.
                For Each i In .Items
                    If CType(i, sucursal).id = ClsVariablesSesion.Instancia.Sucursal.id Then
                        pos = .Items.IndexOf(i)
                        Exit For
                    End If
                Next
                If pos > -1 Then
                    .SetItemChecked(pos, True)
                End If
                .Visible = True
            End With
            Y += 25 + clbSucurales.Height
        End If
    End Sub

    ''' <summary>
    ''' Lists only points of sale marked conciliado, with width taken from SplitContainer1's left
    ''' panel minus 10, and starts with no item checked.
    ''' </summary>
    Protected Sub CheckedListBoxPuntosVenta()

        If clbPuntosVenta Is Nothing Then
            lblPtoVenta = New Label
            With lblPtoVenta
                .Location = New System.Drawing.Point(X, Y + 25)
                .Text = "Ptos. Vta.:"
                .Visible = True
            End With
            spcIzq.Panel1.Controls.Add(lblPtoVenta)

            Y += 25
            clbPuntosVenta = New CheckedListBox
            With clbPuntosVenta
                .FormattingEnabled = True
                .Location = New System.Drawing.Point(X, Y + 25)
                .Name = "clbPuntosVenta"
                .CheckOnClick = True
                .Size = New System.Drawing.Size(SplitContainer1.Panel1.Size.Width - 10, 200)
                .TabIndex = 10
                .DisplayMember = "vDescripcionNro"
                .ValueMember = "id"
                .DataSource = ClsEnumerados.Instancia.lstPtoVta.Where(Function(p) p.conciliado).ToList
                Dim pos As Integer = -1
                If pos > -1 Then
                    .SetItemChecked(pos, True)
                End If
                .Visible = True
            End With
            Y += 25
            spcIzq.Panel1.Controls.Add(clbPuntosVenta)
        End If
    End Sub

    ''' <summary>
    ''' Reads the date range from the panel's controls by name; matches are case-insensitive. When
    ''' several date controls exist, the later one in collection order wins. Without any,
    ''' fecha1/fecha2 keep their earlier values. soloFecha drops the time, so 14:30 on a day becomes
    ''' 00:00 of that day.
    ''' </summary>
    Protected Sub CargarFecha1Fecha2(Optional soloFecha As Boolean = True)
        For Each c As Control In spcIzq.Panel1.Controls
            If c.Name = "Fecha1" Then
                fecha1 = CType(c, DateTimePicker).Value
            ElseIf c.Name = "Fecha2" Then
                fecha2 = CType(c, DateTimePicker).Value
            ElseIf c.Name = "FechaAmigable1" Then
                fecha1 = CType(c, UC_FechaAmigable.UcFechaAmigable).FechaDesde
                fecha2 = CType(c, UC_FechaAmigable.UcFechaAmigable).FechaHasta
            ElseIf c.Name = "AgrFechaAnio" Then
                fecha1 = CType(c, DateTimePicker).Value
            End If
        Next
        If soloFecha Then
            fecha1 = fecha1.Date
            fecha2 = fecha2.Date
        End If
    End Sub

    ''' <summary>
    ''' Case-insensitive search of the left panel by name, returning the first match or Nothing.
    ''' </summary>
    Private Function GetControl(nombre As String) As Control
        For Each c As Control In spcIzq.Panel1.Controls
            If c.Name.ToLower = nombre.ToLower Then
                Return c
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' With the combo shown: "SI" gives True, "NO" False, anything else (such as "AMBAS") Nothing.
    ''' Hidden or absent: the REPORTE_DEFECTO parameter decides, defaulting to "True". Contains is
    ''' tested for "True" first and is case-sensitive, so "true" gives Nothing.
    ''' </summary>
    Protected Function getConciliado() As Boolean?
        If Not cbxConciliados Is Nothing AndAlso cbxConciliados.Visible Then
            Dim r As Boolean?
            Select Case cbxConciliados.Text
                Case "SI"
                    r = True
                Case "NO"
                    r = False
                Case Else
                    r = Nothing
            End Select
            Return r
        Else
            Dim dflt = parametro.GetValor("REPORTE_DEFECTO", "True", "Por defecto que van a mostrar los reportes, Conciliado, No Conciliado, Ambos. Los parametros validos son, True, False, Nothing")
            If dflt.Contains("True") Then
                Return True
            ElseIf dflt.Contains("False") Then
                Return False
            Else
                Return Nothing
            End If
        End If
    End Function

    ''' <summary>
    ''' Same reading as getConciliado, but a hidden or absent combo gives True instead of a
    ''' parameter.
    ''' </summary>
    Protected Function getReal() As Boolean?
        If Not cbxReal Is Nothing AndAlso cbxReal.Visible Then
            Dim r As Boolean?
            Select Case cbxReal.Text
                Case "SI"
                    r = True
                Case "NO"
                    r = False
                Case Else
                    r = Nothing
            End Select
            Return r
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Returns the checked branches in display order. clbSucurales must already exist, so
    ''' CheckedListBoxSucursales has to run first.
    ''' </summary>
    Protected Function getSucursales() As List(Of sucursal)
        Dim l As New List(Of sucursal)
        For Each nf As sucursal In clbSucurales.CheckedItems
            l.Add(nf)
        Next
        Return l
    End Function

    ''' <summary>
    ''' Returns the checked points of sale; needs CheckedListBoxPuntosVenta to have run first.
    ''' </summary>
    Protected Function getPuntosVentaSeleccionados() As List(Of pto_vta)
        Dim l As New List(Of pto_vta)
        For Each ng As pto_vta In clbPuntosVenta.CheckedItems
            l.Add(ng)
        Next
        Return l
    End Function

    ''' <summary>
    ''' Toggles each combo and its label unless its _siempreVisible flag forces it to stay shown:
    ''' with the flag False, visible True becomes False. A hidden combo makes getConciliado/getReal
    ''' fall back to their defaults.
    ''' </summary>
    Private Sub MostrarOcultarFiltros()
        If Not cbxConciliados Is Nothing Then
            cbxConciliados.Visible = _siempreVisibleConciliado OrElse Not cbxConciliados.Visible
            Dim lbl As Control = GetControl("lblConicliados")
            If Not lbl Is Nothing Then
                lbl.Visible = _siempreVisibleConciliado OrElse Not lbl.Visible
            End If
        End If

        If Not cbxReal Is Nothing Then
            cbxReal.Visible = _siempreVisibleReal OrElse Not cbxReal.Visible
            Dim lbl As Control = GetControl("lblReal")
            If Not lbl Is Nothing Then
                lbl.Visible = _siempreVisibleReal OrElse Not lbl.Visible
            End If
        End If
    End Sub

    ''' <summary>
    ''' First call lays out dates, branch, conciliation, real and carry-over filters. Later calls
    ''' build the report. Equal dates pass the check, so a one-day range is valid.
    ''' </summary>
    Public Overridable Sub BalanceSumasYSaldos()

        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")

            ComboSucursales(True)
            ComboConciliados("", "AMBAS")
            ComboReal()
            CheckConSaldoArrastre(True)

            Me.Text = "Balance de Sumas y Saldos"
            Me.inicializar = False
        Else
            Me.CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim rpt As New RptSumasYSaldos(ClsVariablesSesion.Instancia)
                ' lstCta is left Nothing unless the user confirms with OK; the dialog text says
                ' cancelling lists all accounts.
                Dim dlg As New DlgLstCuenta(ClsVariablesSesion.Instancia, Nothing)
                dlg.Text = "Seleccione una o más cuentas, o cancele para listar todas"

                Dim lstCta As List(Of cuenta)
                Dim rslt As DialogResult = dlg.ShowDialog()
                If rslt = Windows.Forms.DialogResult.OK Then
                    lstCta = dlg.Tag
                End If
                dlg.Dispose()

                ' Passes the range, the chosen accounts, the chk state and the conciliation and
                ' real filters read at this moment.
                rpt.CargarDatos(fecha1, fecha2, lstCta, chk.Checked, Me.getConciliado(), Nothing, Me.getReal)
                Me.ReportViewer1.Report = rpt
                Me.ReportViewer1.RefreshReport()
            End If
        End If

    End Sub

    ''' <summary>
    ''' First call adds a number field. Later calls parse it, and empty or non-numeric text shows a
    ''' message instead of loading a report.
    ''' </summary>
    Public Sub OperacionInterna()
        If inicializar Then
            AgrTexto("Operacion Interna", 1, True)

            Me.Text = "Operacion Interna"
            Me.inicializar = False
        Else
            Dim rpt As New rptOperacionInterna(ClsVariablesSesion.Instancia)

            Dim txt = GetControl("txtNumero1", GetType(TextBox))
            Dim numero As Integer
            If Integer.TryParse(CStr(txt.text), numero) Then
                rpt.CargarDatos(numero)

                Me.ReportViewer1.Report = rpt
                Me.ReportViewer1.RefreshReport()
            Else
                MessageBox.Show("El numero no es valido")
            End If

        End If

    End Sub


    ''' <summary>
    ''' Libro Mayor with VerOp True.
    ''' </summary>
    Public Overridable Sub LibroMayorOPInt()
        RepLibroMayor(True)
    End Sub

    ''' <summary>
    ''' Libro Mayor with VerOp False.
    ''' </summary>
    Public Overridable Sub LibroMayor()
        RepLibroMayor(False)
    End Sub

    ''' <summary>
    ''' Shared body for both Libro Mayor variants. Unlike BalanceSumasYSaldos there is no fallback
    ''' to all accounts: with none selected, the error is shown on the selection button and no
    ''' report is loaded.
    ''' </summary>
    Private Sub RepLibroMayor(VerOp As Boolean)
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboConciliados("", "AMBAS")
            ComboReal()
            CheckConSaldoArrastre(True)
            SeccionSeleccionarCuentas()
            Me.Text = "Libro Mayor"
            Me.inicializar = False
        Else
            Me.CargarFecha1Fecha2(True)

            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                If (Not Me.lstCuentasSeleccionadas Is Nothing) AndAlso (lstCuentasSeleccionadas.Any) Then
                    Dim rpt As New RptMayor(ClsVariablesSesion.Instancia)
                    rpt.CargarDatos(fecha1, fecha2, Me.lstCuentasSeleccionadas, chk.Checked, Me.getConciliado(), Me.getReal, VerOp)

                    Me.ReportViewer1.Report = rpt
                    Me.ReportViewer1.RefreshReport()
                Else
                    If (Not Me.btnSeleccionarCuentas Is Nothing) Then
                        errorProviderCuentas.SetError(Me.btnSeleccionarCuentas, "Debe seleccionar al menos una cuenta")
                    End If
                End If
            End If
        End If
    End Sub


End Class
