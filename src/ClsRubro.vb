' Builds a WinForms TreeView of rubro items from a flat list linked by rubro_padre_id, and reads
' back the checked items. ArmarArbolRubros adds the roots and crearHijos recurses down each
' branch. Each rubro is stored in its node's Tag, which getRubrosSeleccionados later walks
' depth-first to collect the checked ones.
Imports modEntities

Public Class ClsRubro

    Public Shared Sub ArmarArbolRubros(ByVal TrV As TreeView,
                                       ByVal LstRubro As List(Of rubro),
                                       Optional ByVal Checked As Boolean = False)
        Dim Node As TreeNode
        ' Roots are items whose rubro_padre_id is 0, sorted by orden; each root's whole subtree is
        ' built before the next root is added.
        For Each objeto As rubro In (LstRubro.Where(Function(o) o.rubro_padre_id = 0).Select(Function(o) o).OrderBy(Function(o) o.orden).ToList)
            Node = New TreeNode
            Node.Tag = objeto
            ' The label is the description followed by orden in parentheses: descripcion "Insumos"
            ' with orden 3 shows "Insumos (3)".
            Node.Text = (objeto.descripcion + " (" & objeto.orden & ")")
            Node.Checked = Checked
            TrV.Nodes.Add(Node)
            crearHijos(Node, LstRubro, Checked)

        Next

    End Sub
    Private Shared Sub crearHijos(ByVal nodoPadre As TreeNode,
                                  ByVal LstRubro As List(Of rubro),
                                  Optional ByVal Checked As Boolean = False)

        Dim nodoHijo As TreeNode = New TreeNode
        ' Children are items whose rubro_padre_id equals the parent's id, sorted by vOrden; the >
        ' 0 test keeps roots out even under a parent whose id is 0.
        For Each objeto As rubro In (LstRubro.Where(Function(o) o.rubro_padre_id = CType(nodoPadre.Tag, rubro).id And o.rubro_padre_id > 0).Select(Function(o) o).OrderBy(Function(o) o.vOrden).Distinct.ToList())
            nodoHijo = nodoPadre.Nodes.Add(objeto.descripcion + " (" & objeto.orden & ")")
            nodoHijo.Tag = objeto
            nodoHijo.Checked = Checked
            ' Only the first level below a root receives Checked; deeper levels are created
            ' unchecked.
            crearHijos(nodoHijo, LstRubro, False)

        Next

    End Sub

    Public Shared Function getRubrosSeleccionados(ByVal TrV As TreeView) As List(Of rubro)
        getRubrosSeleccionados = New List(Of rubro)
        For Each n As TreeNode In TrV.Nodes
            getRubrosSeleccionados.AddRange(getRubrosSeleccionados(n))
        Next
    End Function
    ''' <summary>
    ''' Pre-order walk: a checked node is returned whether or not its parent is checked, and
    ''' children are visited even when the node itself is unchecked.
    ''' </summary>
    Private Shared Function getRubrosSeleccionados(ByVal n As TreeNode) As List(Of rubro)
        getRubrosSeleccionados = New List(Of rubro)
        If n.Checked Then
            getRubrosSeleccionados.Add(n.Tag)
        End If
        If n.Nodes.Count Then
            For Each Nodo As TreeNode In n.Nodes
                getRubrosSeleccionados.AddRange(getRubrosSeleccionados(Nodo))
            Next
        End If

    End Function


End Class
