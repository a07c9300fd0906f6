Imports System.Windows.Forms
Imports modEntities

''' <summary>
''' Builds a TreeView of log categories, searches it by text, and collects the checked leaf
''' categories.
''' </summary>
Public Class ClsArbolSeleccion

    Protected Friend arbolPadre As TreeNode
    Protected Friend arbolHijo As New TreeNode

    Private _lstBlkLogCategoria As List(Of log_categoria)

    ''' <summary>
    ''' Never returns Nothing: an empty list is created on first read. It holds the categories
    ''' already returned by the search.
    ''' </summary>
    Public Property lstBlkLogCategoria As List(Of log_categoria)
        Get
            If _lstBlkLogCategoria Is Nothing Then
                _lstBlkLogCategoria = New List(Of log_categoria)
            End If
            Return _lstBlkLogCategoria
        End Get
        Set(value As List(Of log_categoria))
            _lstBlkLogCategoria = value
        End Set
    End Property

    Public Sub CrearArbolLogCategoria(TrV As TreeView, lstLogCategoria As List(Of log_categoria))

        If lstLogCategoria Is Nothing OrElse lstLogCategoria.Count = 0 Then Return

        'Crea menu padre, item de lista actual para recorrer
        For Each categoria In (From objeto In lstLogCategoria Where objeto.log_categoria_padre_id = 0 Select objeto).ToList
            ' Only categories with log_categoria_padre_id = 0 become top-level nodes.
            arbolPadre = New TreeNode()
            arbolPadre.Tag = categoria
            arbolPadre.Text = categoria.vOrdenDescripcionBaja
            TrV.Nodes.Add(arbolPadre)

            'Crea los menus hijos
            creaHijosLogCategoria(arbolPadre)
        Next

    End Sub
    ''' <summary>
    ''' Children are read from ClsEnumerados.Instancia.lstLogCategoria, not from the list given to
    ''' CrearArbolLogCategoria. The padre_id &gt; 0 test stops a category with id 0 from getting
    ''' every root as a child and recursing without end.
    ''' </summary>
    Private Sub creaHijosLogCategoria(nodoPadre As TreeNode)
        'Comprueba si tiene hijos
        For Each objeto In (From cat In ClsEnumerados.Instancia.lstLogCategoria Where cat.log_categoria_padre_id = CType(nodoPadre.Tag, log_categoria).id And cat.log_categoria_padre_id > 0 Select cat).ToList

            'Agrega Nodo
            arbolHijo = nodoPadre.Nodes.Add(objeto.vOrdenDescripcionBaja)
            arbolHijo.Tag = objeto

            'Recursividad
            creaHijosLogCategoria(arbolHijo)
        Next
    End Sub

    ''' <summary>
    ''' Returns the first node, in tree order, whose id or description contains the text and that
    ''' has not been returned before. Each hit is added to lstBlkLogCategoria, so calling again with
    ''' the same text moves to the next match. It returns Nothing once every match has been used.
    ''' </summary>
    Public Function EncontrarCuentaLogCategoria(texto As String, TrV As TreeView, Optional nodoInicial As TreeNode = Nothing) As TreeNode
        For Each CuentaSubPadre As TreeNode In TrV.Nodes 'Recorre los nodos hijos de la lista de nodos
            Dim nAux = EncontrarCuentaLogCategoria(texto, CuentaSubPadre) 'Busca el texto en el nodo actual
            If nAux IsNot Nothing Then Return nAux 'Si lo encuentra en el nodo actual lo retorna

        Next
        Return Nothing 'No se ha encontrado el nodo con el texto, se termina

    End Function
    Private Function EncontrarCuentaLogCategoria(texto As String, n As TreeNode, Optional nodoInicial As TreeNode = Nothing) As TreeNode
        Dim LogCategoria = CType(n.Tag, log_categoria)
        ' The id is matched as a substring, so "2" matches ids 2, 12 and 20. The description is
        ' matched ignoring case.
        If (LogCategoria.id.ToString().Contains(texto) Or LogCategoria.descripcion.ToLower.Contains(texto.ToLower)) _
            AndAlso lstBlkLogCategoria.Exists(Function(x) x.id = LogCategoria.id) = False Then
            lstBlkLogCategoria.Add(CType(n.Tag, log_categoria))
            Return n
        End If

        'Si el nodo actual no tiene el texto buscado
        'Recorremos los hijos del nodo actual

        For Each hnodo As TreeNode In n.Nodes 'recorre los nodos hijos del actual
            Dim ncAux2 = EncontrarCuentaLogCategoria(texto, hnodo) 'busca en el nodo hijo actual
            If ncAux2 IsNot Nothing Then Return ncAux2 'si lo encuentra en el nodo actual lo devuelve
        Next

        'Si se ha llegado hasta aqui es que no hay más hijo que recorrer
        'por lo tanto no hay nodo con el texto que se está buscando
        Return Nothing 'No se ha encontrado el nodo con el texto, se termina

    End Function

    Public Function getLogCategoriasSeleccionadas(TrV As TreeView) As List(Of log_categoria)
        Dim lstTodasLogCategoriasSeleccionadas As New List(Of log_categoria)
        For Each nCuentaSubPadre As TreeNode In TrV.Nodes 'Recorre los nodos hijos de la lista de nodos
            lstTodasLogCategoriasSeleccionadas.AddRange(getLogCategoriasSeleccionadas(nCuentaSubPadre))  'Busca las cuentas del nodo actual
        Next
        Return lstTodasLogCategoriasSeleccionadas
    End Function
    ''' <summary>
    ''' Only leaf nodes are collected. A checked node that has children adds nothing itself; only
    ''' its checked descendants count.
    ''' </summary>
    Private Function getLogCategoriasSeleccionadas(n As TreeNode) As List(Of log_categoria)

        Dim lstTodasLogCategoriasSeleccionadas As New List(Of log_categoria)

        If n.Nodes.Count = 0 Then
            If n.Checked = True Then
                lstTodasLogCategoriasSeleccionadas.Add(CType(n.Tag, log_categoria))
            End If

        Else
            For Each hnodo As TreeNode In n.Nodes 'Recorre los nodos hijos del actual
                lstTodasLogCategoriasSeleccionadas.AddRange(getLogCategoriasSeleccionadas(hnodo))  'busca en el nodo hijo actual

            Next
        End If

        Return lstTodasLogCategoriasSeleccionadas
    End Function

End Class
