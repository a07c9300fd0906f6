Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A material used in a work order (table orden_material); pertenece tells whether the client or the house gave it.</summary>
    Public Class orden_material
        Inherits EntidadBase

        ''' <summary>
        ''' Each line that follows maps to a column of orden_material. pertenece tells whether the
        ''' client or the house gave the material; this class does not check its value.
        ''' </summary>
        Public Property id As Integer
        Public Property orden_id As Integer
        Public Property material_id As Integer
        Public Property promocion_linea_id As Integer
        Public Property pertenece As String = ""
        Public Property cantidad As Decimal
        Public Property precio As Decimal
        Public Property costo As Decimal

        ''' <summary>
        ''' The setter fills the backing field that the getter hands to Referencia together with
        ''' material_id, so a caller can place a material it has already loaded.
        ''' </summary>
        Private _Material As material
        Public Property Material As material
            Get
                Return Referencia(_Material, "material", material_id)
            End Get
            Set(value As material)
                _Material = value
            End Set
        End Property

        Public ReadOnly Property v_material As String
            Get
                ' The text comes through the Material lookup, so each read depends on material_id
                ' finding a row in that table.
                Return Material.descripcion
            End Get
        End Property

        Public ReadOnly Property vSubTotal As Decimal
            Get
                ' Unit price times quantity, with no rounding: 10.333 × 2.5 gives 25.8325.
                Return precio * cantidad
            End Get
        End Property

        Public ReadOnly Property v_costo As Decimal
            Get
                Return costo
            End Get
        End Property

        Public ReadOnly Property v_costoJC As String
            Get
                ' Costo is rounded to two decimals before it goes to codJulioCesar. Math.Round on
                ' a Decimal rounds half to even, so 12.345 goes in as 12.34.
                Return modFunciones.FuncUtiles.codJulioCesar(Math.Round(costo, 2))
            End Get
        End Property

        Public Shared Function FillListByOrdenIds(ByVal Ids As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of orden_material)
            Return Consultar(Of orden_material)(_Conexion, "SELECT * FROM orden_material WHERE orden_id IN (@p0) ORDER BY orden_id, id", Ids)
        End Function

    End Class

End Namespace
