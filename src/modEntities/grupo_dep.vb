Namespace Global.modEntities

    ''' <summary>A group of deposits counted together in the daily controls (table grupo_dep).</summary>
    Public Class grupo_dep
        Inherits EntidadBase

        Public Property id As Integer
        Public Property descripcion As String = ""
        Public Property sucursal_id As Integer

        Private _lst_GrupoDepDeposito As List(Of grupo_dep_deposito)
        ''' <summary>
        ''' The entries are the grupo_dep_deposito rows whose grupo_dep_id equals this id, read
        ''' through Hijos. Each entry carries its own orden for the counting sequence. The setter
        ''' assigns a list directly.
        ''' </summary>
        Public Property lst_GrupoDepDeposito As List(Of grupo_dep_deposito)
            Get
                Return Hijos(_lst_GrupoDepDeposito, "grupo_dep_deposito", "grupo_dep_id", id)
            End Get
            Set(value As List(Of grupo_dep_deposito))
                _lst_GrupoDepDeposito = value
            End Set
        End Property

    End Class

End Namespace
