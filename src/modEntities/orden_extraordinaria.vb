Namespace Global.modEntities

    ''' <summary>A job or material that a workshop added to a step of a work order (table orden_extraordinaria).</summary>
    Public Class orden_extraordinaria
        Inherits EntidadBase

        Public Property id As Integer
        Public Property orden_linea_id As Integer
        ''' <summary>
        ''' Zero means no job; when positive, orden.v_costoTrabajosConTaller adds that job's cost.
        ''' </summary>
        Public Property orden_trabajo_id As Integer
        ''' <summary>
        ''' Zero means no material; when positive, the material's cost times its quantity is added.
        ''' A row may set both ids, and then both amounts count.
        ''' </summary>
        Public Property orden_material_id As Integer

        Private _Orden_trabajo As orden_trabajo
        Public Property Orden_trabajo As orden_trabajo
            Get
                Return Referencia(_Orden_trabajo, "orden_trabajo", orden_trabajo_id)
            End Get
            Set(value As orden_trabajo)
                _Orden_trabajo = value
            End Set
        End Property

        Private _Orden_material As orden_material
        Public Property Orden_material As orden_material
            Get
                Return Referencia(_Orden_material, "orden_material", orden_material_id)
            End Get
            Set(value As orden_material)
                _Orden_material = value
            End Set
        End Property

    End Class

End Namespace
