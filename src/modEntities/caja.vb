Namespace Global.modEntities

    ''' <summary>A cash register of a branch; fecha_baja is set when it was deregistered.</summary>
    Public Class caja
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property sucursal_id As Integer
        Public Property rubro_padre_id As Integer
        ''' <summary>
        ''' Date.MinValue, the default of an unset Date, means the register is active; any other
        ''' value marks it deregistered, which is what vDadaDeBaja tests.
        ''' </summary>
        Public Property fecha_baja As Date

        Private _Sucursal As sucursal
        Public ReadOnly Property Sucursal As sucursal
            Get
                Return Referencia(_Sucursal, "sucursal", sucursal_id)
            End Get
        End Property

        Public ReadOnly Property vDadaDeBaja As Boolean
            Get
                Return fecha_baja <> Date.MinValue
            End Get
        End Property

        Public Overrides Function ToString() As String
            ' The register converts to text as just its name, so an empty nombre gives an empty
            ' string.
            Return nombre
        End Function

    End Class

End Namespace
