Namespace Global.modEntities

    ''' <summary>A row of the table rol_restriccion_linea: a supplier category that a role restriction hides.</summary>
    Public Class rol_restriccion_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property rol_restriccion_id As Integer
        Public Property proveedor_categoria_id As Integer

        Private _Proveedor_categoria As proveedor_categoria

        Public ReadOnly Property Proveedor_categoria As proveedor_categoria
            Get
                Return Referencia(_Proveedor_categoria, "proveedor_categoria", proveedor_categoria_id)
            End Get
        End Property

    End Class

End Namespace
