Namespace Global.modEntities

    ''' <summary>A row of the table cliente_categoria: a category of clients, in a tree (padre_id).</summary>
    Public Class cliente_categoria
        Inherits EntidadBase

        Public Property id As Integer
        Public Property categoria As String = ""
        Public Property padre_id As Integer
        Public Property mayorista As Boolean
        Public Property moneda_impresion As String = ""
        Public Property importe_cuota As Decimal
        ''' <summary>A category that must be the only one chosen in a filter.</summary>
        Public Property obligatorio_como_unida As Boolean

        Public ReadOnly Property titulo As String
            Get
                Return categoria
            End Get
        End Property

        Public ReadOnly Property vEsMayoristaAdic As Boolean
            Get
                Return mayorista
            End Get
        End Property

        Public ReadOnly Property vMonedaImpresionAdic As String
            Get
                Return If(moneda_impresion, "")
            End Get
        End Property

        Public ReadOnly Property vImporteCuota As Decimal
            Get
                Return importe_cuota
            End Get
        End Property

        ''' <summary>The ancestors, from the parent up to the root.</summary>
        Public ReadOnly Property vLstPadres As List(Of cliente_categoria)
            Get
                ' The ancestor list is built on first read and then cached for the life of the
                ' object, so changing padre_id or any parent row later does not refresh it.
                If _vLstPadres Is Nothing Then
                    _vLstPadres = New List(Of cliente_categoria)
                    ' The walk starts at the parent, not at this category, and ends when PorId
                    ' returns Nothing; each step issues one query on the session connection.
                    Dim Padre = PorId(Of cliente_categoria)(ClsVariablesSesion.Instancia.getConn, "cliente_categoria", padre_id)
                    ' The Exists check stops the walk on a cycle. For example, if A has parent B
                    ' and B has parent A, reading A gives B, then A, and stops when B comes round
                    ' again.
                    While Padre IsNot Nothing AndAlso Not _vLstPadres.Exists(Function(x) x.id = Padre.id)
                        _vLstPadres.Add(Padre)
                        Padre = PorId(Of cliente_categoria)(ClsVariablesSesion.Instancia.getConn, "cliente_categoria", Padre.padre_id)
                    End While
                End If
                Return _vLstPadres
            End Get
        End Property
        Private _vLstPadres As List(Of cliente_categoria)

        ''' <summary>The path from the root, "raiz > ... > categoria".</summary>
        Public ReadOnly Property vNombreCompleto As String
            Get
                ' AsEnumerable makes Reverse the LINQ copy rather than List.Reverse, which would
                ' reorder the cached list in place. For parents [Sub, Root] and categoria "Leaf",
                ' this gives "Root > Sub > Leaf"; a category with no parents gives just its own
                ' name.
                Return String.Join(" > ", vLstPadres.AsEnumerable.Reverse.Select(Function(x) x.categoria).Concat({categoria}))
            End Get
        End Property

    End Class

End Namespace
