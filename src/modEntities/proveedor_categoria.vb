Namespace Global.modEntities

    ''' <summary>A row of the table proveedor_categoria: a category of suppliers, in a tree (padre_id).</summary>
    Public Class proveedor_categoria
        Inherits EntidadBase

        Public Property id As Integer
        Public Property categoria As String = ""
        Public Property padre_id As Integer

        ''' <summary>The category and its ancestors, up to the root (the supplier filter of rptCuentasAPagar takes a category by itself or by any of them).</summary>
        Public ReadOnly Property vLstPadres As List(Of proveedor_categoria)
            Get
                If _vLstPadres Is Nothing Then
                    _vLstPadres = New List(Of proveedor_categoria) From {Me}
                    Dim Padre = PorId(Of proveedor_categoria)(ClsVariablesSesion.Instancia.getConn, "proveedor_categoria", padre_id)
                    While Padre IsNot Nothing AndAlso Not _vLstPadres.Exists(Function(x) x.id = Padre.id)
                        _vLstPadres.Add(Padre)
                        Padre = PorId(Of proveedor_categoria)(ClsVariablesSesion.Instancia.getConn, "proveedor_categoria", Padre.padre_id)
                    End While
                End If
                Return _vLstPadres
            End Get
        End Property
        Private _vLstPadres As List(Of proveedor_categoria)

        ''' <summary>The root of the category's tree (itself when it has no parent).</summary>
        Public ReadOnly Property vRaiz As proveedor_categoria
            Get
                Return If(vLstPadres.LastOrDefault, Me)
            End Get
        End Property

    End Class

End Namespace
