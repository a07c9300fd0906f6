Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>The material of a stock unit and its quantity (table costo_material), priced by the material's cost.</summary>
    Public Class costo_material
        Inherits EntidadBase

        Public Property id As Integer
        Public Property producto_stk_id As Integer
        Public Property material_id As Integer
        Public Property cantidad As Decimal

        Private _Material As material
        Public Property Material As material
            Get
                Return Referencia(_Material, "material", material_id)
            End Get
            Set(value As material)
                _Material = value
            End Set
        End Property

        Public ReadOnly Property v_costo As Decimal
            Get
                Return cantidad * Material.costo
            End Get
        End Property

        ''' <summary>The materials of the stock units whose ids are given.</summary>
        Public Shared Function FillListByIds(ByVal lstProductoStkIds As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of costo_material)
            Return Consultar(Of costo_material)(_Conexion, "SELECT * FROM costo_material WHERE producto_stk_id IN (@p0)", lstProductoStkIds)
        End Function

    End Class

End Namespace
