Namespace Global.modEntities

    ''' <summary>A row of the table sector: an area of a branch (sales, storage, ...).</summary>
    Public Class sector
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property tipo As String = ""
        Public Property sucursal_id As Integer
        Public Property EstadoFila As String = ""

        Public Property Sucursal As sucursal
            Get
                ' The branch is fetched only on a read that finds the cache empty, and if the
                ' lookup finds nothing an empty sucursal is cached, so this getter never returns
                ' Nothing; the cached value stays until the setter replaces it, even if
                ' sucursal_id changes.
                If _Sucursal Is Nothing Then _Sucursal = If(PorId(Of sucursal)(ClsVariablesSesion.Instancia.getConn, "sucursal", sucursal_id), New sucursal)
                Return _Sucursal
            End Get
            Set(value As sucursal)
                _Sucursal = value
            End Set
        End Property
        Private _Sucursal As sucursal

        Public ReadOnly Property vEsTipoVenta As Boolean
            Get
                ' A Nothing tipo counts as empty, and trimming plus the case-insensitive compare
                ' make " venta " match as well.
                Return String.Equals(If(tipo, "").Trim, "VENTA", StringComparison.OrdinalIgnoreCase)
            End Get
        End Property

    End Class

End Namespace
