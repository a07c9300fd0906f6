Namespace Global.modFunciones

    ''' <summary>
    ''' A dialog that shows a list of items as a tree of checkable nodes, each under the item whose id its parent
    ''' member holds. On Aceptar the checked items are left in Tag, as a list of the items' own type.
    ''' </summary>
    Public Class DlgArbol
        Inherits Form

        ''' <summary>
        ''' With CheckBoxes on, each node can be ticked; Aceptar reads the ticks to build its
        ''' result.
        ''' </summary>
        Private ReadOnly arbol As New TreeView With {.CheckBoxes = True, .Dock = DockStyle.Fill}
        ''' <summary>
        ''' The element type of the items' list. It is found in the constructor and used by Aceptar
        ''' to build a list of that same type.
        ''' </summary>
        Private ReadOnly tipoItem As Type

        Public Sub New(titulo As String, items As IEnumerable, campoId As String, campoTexto As String, campoPadreId As String, campoPadre As String,
                       campoOrden As String, campoBaja As String, seleccionados As IEnumerable, mostrarBajas As Boolean, nodoRaiz As Object, imagenes As ImageList)
            Text = titulo
            StartPosition = FormStartPosition.CenterParent
            ClientSize = New Size(360, 420)
            arbol.ImageList = imagenes
            Dim botones As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .Height = 36}
            Dim btnAceptar As New Button With {.Text = "Aceptar"}
            Dim btnCancelar As New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel}
            AddHandler btnAceptar.Click, Sub() Aceptar()
            botones.Controls.AddRange({btnCancelar, btnAceptar})
            Controls.Add(arbol)
            Controls.Add(botones)
            AcceptButton = btnAceptar
            CancelButton = btnCancelar

            ' Takes T from the first IEnumerable(Of T) the items' runtime type implements. A
            ' non-generic collection such as an ArrayList falls back to Object.
            Dim genericos = items.GetType.GetInterfaces.Where(Function(i) i.IsGenericType AndAlso i.GetGenericTypeDefinition Is GetType(IEnumerable(Of ))).ToList
            tipoItem = If(genericos.Any, genericos.First.GetGenericArguments(0), GetType(Object))
            ' Items whose campoBaja member is True are dropped, unless mostrarBajas is set or
            ' campoBaja is empty. Every member is read by name through CallByName, so a misspelt
            ' name fails only at run time.
            Dim lista = items.Cast(Of Object).Where(Function(x) mostrarBajas OrElse String.IsNullOrEmpty(campoBaja) OrElse Not CBool(CallByName(x, campoBaja, CallType.Get))).ToList
            If Not String.IsNullOrEmpty(campoOrden) Then lista = lista.OrderBy(Function(x) CallByName(x, campoOrden, CallType.Get)).ToList
            ' Preselected items are matched by their campoId value as text, not by reference, so
            ' other instances with equal ids are also ticked.
            Dim ids = (If(seleccionados, New Object() {})).Cast(Of Object).Select(Function(x) CStr(CallByName(x, campoId, CallType.Get))).ToList
            Dim nodos As New Dictionary(Of String, TreeNode)
            For Each item In lista
                ' The first pass creates one node per item, keyed by its id as text, with the item
                ' kept in Tag for Aceptar.
                nodos(CStr(CallByName(item, campoId, CallType.Get))) = New TreeNode(CStr(CallByName(item, campoTexto, CallType.Get))) With {.Tag = item, .Checked = ids.Contains(CStr(CallByName(item, campoId, CallType.Get)))}
            Next
            ' The second pass runs only after every node exists, so a child may come before its
            ' parent in the list. A node whose parent id is Nothing, unknown or equal to its own
            ' id goes to the root.
            For Each item In lista
                Dim nodo = nodos(CStr(CallByName(item, campoId, CallType.Get)))
                Dim padreId = CStr(CallByName(item, campoPadreId, CallType.Get))
                If padreId IsNot Nothing AndAlso nodos.ContainsKey(padreId) AndAlso nodos(padreId) IsNot nodo Then
                    nodos(padreId).Nodes.Add(nodo)
                Else
                    arbol.Nodes.Add(nodo)
                End If
            Next
            arbol.ExpandAll()
        End Sub

        Private Sub Aceptar()
            ' Builds a List(Of tipoItem) by reflection, so a caller can cast Tag back to a list of
            ' its own item type.
            Dim marcados = CType(Activator.CreateInstance(GetType(List(Of )).MakeGenericType(tipoItem)), IList)
            ' Walks the tree depth first with a stack, pushing children in reverse so they pop in
            ' display order. The checked items therefore come out in the order the tree shows
            ' them, each parent before its children.
            Dim pila As New Stack(Of TreeNode)(arbol.Nodes.Cast(Of TreeNode).Reverse)
            While pila.Count > 0
                Dim nodo = pila.Pop
                If nodo.Checked Then marcados.Add(nodo.Tag)
                For Each hijo In nodo.Nodes.Cast(Of TreeNode).Reverse
                    pila.Push(hijo)
                Next
            End While
            Tag = marcados
            DialogResult = DialogResult.OK
        End Sub

    End Class

End Namespace
