Namespace Global.modEntities

    ''' <summary>A vehicle (table vehiculo): a client's car in a work order, or a delivery truck of a route sheet.</summary>
    Public Class vehiculo
        Inherits EntidadBase

        Public Property id As Integer
        Public Property chapa As String = ""
        Public Property anio As Integer
        Public Property marca As String = ""
        Public Property modelo As String = ""
        Public Property descripcion As String = ""

        Public ReadOnly Property vMarcaModelo As String
            Get
                Return (marca & " " & modelo).Trim
            End Get
        End Property

        Public ReadOnly Property v_Descripcion As String
            Get
                Return (descripcion & " " & chapa).Trim
            End Get
        End Property

    End Class

End Namespace
