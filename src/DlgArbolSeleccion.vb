' Lets the user check log categories in a tree and returns that tree to the caller. The tree is
' either built from the category list or made from nodes moved out of a TreeView the caller passes
' in. Checking a node also checks its children. Enter or the search button looks for the typed
' text in the tree. Accept needs at least one category and returns the tree through Tag with
' DialogResult OK.
Option Compare Text

Imports modEntities

Public Class DlgArbolSeleccion
    Protected Friend clsArbol As New ClsArbolSeleccion
    Private arbolLog As TreeView

    Public Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' Agregue cualquier inicialización después  de la llamada a InitializeComponent().

    End Sub

    Public Sub New(ByVal clsVarSes As clsVariablesSesion)

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' Agregue cualquier inicialización después  de la llamada a InitializeComponent().
        clsVariablesSesion.Instancia = clsVarSes
    End Sub

    Public Sub New(ByVal clsVarSes As clsVariablesSesion, ByVal arbol As TreeView)

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' Agregue cualquier inicialización después  de la llamada a InitializeComponent().
        clsVariablesSesion.Instancia = clsVarSes
        Me.arbolLog = arbol
    End Sub

    Private Sub DlgLstCuenta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If arbolLog Is Nothing Then
            Me.cargarArbol()
        Else

            ' The nodes are moved, not duplicated. They are copied into an array, removed from the
            ' caller's tree, then added here, because a TreeNode cannot belong to two trees at
            ' once. The caller's tree is left empty.
            Dim listNoCopy(arbolLog.Nodes.Count - 1) As TreeNode
            arbolLog.Nodes.CopyTo(listNoCopy, 0)
            arbolLog.Nodes.Clear()
            Me.tvSeleccion.Nodes.Clear()
            Me.tvSeleccion.Nodes.AddRange(listNoCopy)
        End If
    End Sub

    Private Sub cargarArbol()
        tvSeleccion.Nodes.Clear()
        clsArbol.CrearArbolLogCategoria(tvSeleccion, ClsEnumerados.Instancia.lstLogCategoria.ToList)
    End Sub

    Private Sub tvSeleccion_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvSeleccion.AfterCheck
        ' Setting Checked on a child raises AfterCheck for that child too, so the change reaches
        ' every descendant.
        For Each nodo As TreeNode In e.Node.Nodes
            nodo.Checked = e.Node.Checked
        Next
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        If txtCuentaBuscar.Text.Trim() <> "" Then
            tvSeleccion.SelectedNode = clsArbol.EncontrarCuentaLogCategoria(txtCuentaBuscar.Text, tvSeleccion, Nothing)
            ' If nothing is found, clsArbol.lstBlkLogCategoria is cleared and the same search runs
            ' once more before the user is told there is no match.
            If tvSeleccion.SelectedNode Is Nothing Then
                clsArbol.lstBlkLogCategoria = Nothing
                tvSeleccion.SelectedNode = clsArbol.EncontrarCuentaLogCategoria(txtCuentaBuscar.Text, tvSeleccion, Nothing)
            End If

            If tvSeleccion.SelectedNode Is Nothing Then
                MessageBox.Show("No se ha encontrado ningún valor")
                txtCuentaBuscar.Focus()
            End If
        End If
    End Sub

    Private Sub txtCuentaBuscar_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCuentaBuscar.TextChanged
        ' Any edit to the search text clears the same state that the retry in btnBuscar_Click
        ' clears.
        clsArbol.lstBlkLogCategoria = Nothing
    End Sub

    Private Sub txtCuentaBuscar_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCuentaBuscar.KeyPress
        ' Chr(13) is Enter: it searches and then moves focus to the tree.
        If e.KeyChar = Chr(13) Then
            btnBuscar_Click(Nothing, Nothing)
            tvSeleccion.Select()
        End If
    End Sub

    Private Sub tvSeleccion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tvSeleccion.KeyPress
        ' Forwards the tree's keys, so Enter in the tree also repeats the search.
        txtCuentaBuscar_KeyPress(sender, e)
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click

        If clsArbol.getLogCategoriasSeleccionadas(tvSeleccion).Count > 0 Then


            Me.Tag = tvSeleccion
            DialogResult = DialogResult.OK
            Me.Close()
        Else
            MessageBox.Show("Debe seleccionar alguna categoria o cancelar para seleccionar todas.", "Atención")
        End If

    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

End Class
