Namespace Global.modEntities

    ''' <summary>A greeting to a client on its date (table salutacion_linea), numbered in the campaign.</summary>
    Public Class salutacion_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property salutacion_id As Integer
        Public Property cliente_id As Integer
        Public Property numero As Integer
        Public Property fecha_salutacion As Date
        Public Property Cliente As cliente

    End Class

End Namespace
