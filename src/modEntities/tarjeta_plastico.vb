Namespace Global.modEntities

    ''' <summary>A card of the company (a plastic of a card brand), by number and description.</summary>
    Public Class tarjeta_plastico
        Inherits EntidadBase

        Public Property id As Integer
        Public Property tarjeta_id As Integer
        Public Property nro As String = ""
        Public Property descripcion As String = ""

        Public ReadOnly Property vNroDescripcion As String
            Get
                Return nro & " - " & descripcion
            End Get
        End Property

    End Class

End Namespace
