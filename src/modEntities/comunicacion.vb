Namespace Global.modEntities

    ''' <summary>A conversation with a client about an order (table comunicacion) and its messages.</summary>
    Public Class comunicacion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property orden_id As Integer

        Private _lst_ComunicacionLinea As List(Of comunicacion_linea)
        Public Property lst_ComunicacionLinea As List(Of comunicacion_linea)
            Get
                ' The getter always hands the field to Hijos, so a list stored by the setter is
                ' what Hijos receives, not a bypass of it.
                Return Hijos(_lst_ComunicacionLinea, "comunicacion_linea", "comunicacion_id", id)
            End Get
            Set(value As List(Of comunicacion_linea))
                _lst_ComunicacionLinea = value
            End Set
        End Property

    End Class

End Namespace
