' A dialog for picking accounts from a checkable tree that is built by a ClsCuenta instance. On
' load it applies the session style, fills the tree, and, if a preselected list was passed, checks
' those accounts and then marks and expands their ancestors. Checking a node cascades down to its
' whole subtree. A search box moves the selection to a matching node. Accept returns the checked
' accounts in Tag with DialogResult OK.
Option Compare Text

Imports modEntities
Imports modEstilos

Public Class DlgLstCuenta
    ''' <summary>
    ''' This one instance builds the tree, runs the searches and collects the checked accounts, so
    ''' search state in lstBlkCuentas persists between searches.
    ''' </summary>
    Dim cls As ClsCuenta = New ClsCuenta

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
    Private _lstPreseleccionadas As List(Of cuenta)
    ''' <summary>
    ''' Replaces the shared session instance, which Load then uses for styling. A Nothing or empty
    ''' list skips preselection.
    ''' </summary>
    Public Sub New(clsVarSes As ClsVariablesSesion, Optional lstPreseleccionadas As List(Of cuenta) = Nothing)
        InitializeComponent()
        ClsVariablesSesion.Instancia = clsVarSes
        _lstPreseleccionadas = lstPreseleccionadas
    End Sub

    Private Sub DlgLstCuenta_Load(sender As Object, e As EventArgs) Handles Me.Load
        ClsEstilo.AplicarEstilo(Me, ClsVariablesSesion.Instancia)
        cargarArbol()

        If _lstPreseleccionadas IsNot Nothing AndAlso _lstPreseleccionadas.Count > 0 Then
            SeleccionarCuentas()
        End If
    End Sub
    Private Sub cargarArbol()
        tvCuentas.Nodes.Clear()
        cls.ArmarArbolCuentas(tvCuentas)
        tvCuentas.SelectedNode = Nothing
    End Sub

    Private Sub SeleccionarCuentas()
        SeleccionarNodos()
        ' The handler is detached so that parents checked by AutoCheckPadres do not cascade the
        ' check onto all of their children.
        RemoveHandler tvCuentas.AfterCheck, AddressOf tvCuentas_AfterCheck
        AutoCheckPadres(tvCuentas.Nodes)
        AddHandler tvCuentas.AfterCheck, AddressOf tvCuentas_AfterCheck
    End Sub

    ''' <summary>
    ''' The AfterCheck handler is still attached here, so checking a match already checks its whole
    ''' subtree. That is why checked nodes are not descended into. The first match becomes the
    ''' selected node.
    ''' </summary>
    Private Sub SeleccionarNodos(Optional nPadre As TreeNode = Nothing)
        Dim nodos As TreeNodeCollection = tvCuentas.Nodes
        If nPadre IsNot Nothing Then
            nodos = nPadre.Nodes
        End If
        For Each nodo As TreeNode In nodos
            Dim cta As cuenta = TryCast(nodo.Tag, cuenta)
            If cta IsNot Nothing AndAlso _lstPreseleccionadas.Any(Function(x) x.id = cta.id) Then
                nodo.Checked = True
                If tvCuentas.SelectedNode Is Nothing Then
                    tvCuentas.SelectedNode = nodo
                End If
            End If
            If Not nodo.Checked AndAlso nodo.Nodes.Count > 0 Then
                SeleccionarNodos(nodo)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns True if any node in the collection is checked or has a checked descendant, and
    ''' expands those parents. A parent is checked only when every direct child is checked. For
    ''' example, with children A checked and B unchecked, the parent expands but stays unchecked.
    ''' </summary>
    Private Function AutoCheckPadres(nodes As TreeNodeCollection) As Boolean
        Dim hijoCheckeado As Boolean = False

        For Each nodo As TreeNode In nodes
            If nodo.Nodes.Count > 0 Then
                If AutoCheckPadres(nodo.Nodes) Then
                    nodo.Expand()
                    hijoCheckeado = True
                    If nodo.Nodes.Cast(Of TreeNode).All(Function(h) h.Checked) Then
                        nodo.Checked = True
                    End If
                End If
            End If
            If nodo.Checked Then hijoCheckeado = True
        Next
        Return hijoCheckeado
    End Function

    Private Sub tvCuentas_AfterCheck(sender As Object, e As TreeViewEventArgs) Handles tvCuentas.AfterCheck
        ' Setting Checked raises AfterCheck again for each child, so the change reaches every
        ' level below.
        For Each nodoChild As TreeNode In e.Node.Nodes
            nodoChild.Checked = e.Node.Checked
        Next
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        If txtCuentaBuscar.Text.Trim() = "" Then
            Return
        End If

        ' If nothing is found, lstBlkCuentas is reset and the search runs once more. Editing the
        ' text also resets it.
        tvCuentas.SelectedNode = cls.EncontrarCuenta(txtCuentaBuscar.Text, tvCuentas, Nothing)
        If tvCuentas.SelectedNode Is Nothing Then
            cls.lstBlkCuentas = Nothing
            tvCuentas.SelectedNode = cls.EncontrarCuenta(txtCuentaBuscar.Text, tvCuentas, Nothing)
        End If
        If tvCuentas.SelectedNode Is Nothing Then
            MessageBox.Show("No se ha encontrado la cuenta")
            txtCuentaBuscar.Focus()
            Return
        End If
    End Sub

    Private Sub txtCuentaBuscar_TextChanged(sender As Object, e As EventArgs) Handles txtCuentaBuscar.TextChanged
        cls.lstBlkCuentas = Nothing
    End Sub

    Private Sub txtCuentaBuscar_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCuentaBuscar.KeyPress
        ' Enter (13) searches and moves focus to the tree. Because the tree forwards its key
        ' presses here, pressing Enter in the tree searches again.
        If e.KeyChar = ChrW(13) Then
            btnBuscar_Click(Nothing, Nothing)
            tvCuentas.Select()
        End If
    End Sub

    Private Sub tvCuentas_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tvCuentas.KeyPress
        txtCuentaBuscar_KeyPress(sender, e)
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        ' At least one checked account is required before the dialog closes with OK.
        Dim Lista As List(Of cuenta) = cls.getCuentasSeleccionadas(tvCuentas)
        If Lista.Count > 0 Then
            Me.Tag = Lista
            Me.DialogResult = DialogResult.OK
            Me.Close()
            Return
        End If
        MessageBox.Show("Debe seleccionar alguna cuenta.", "Atención")
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

End Class
