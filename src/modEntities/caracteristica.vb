Namespace Global.modEntities

    ''' <summary>A row of the table caracteristica: a value of a kind (tipo) that entities may carry.</summary>
    Public Class caracteristica
        Inherits EntidadBase

        Public Property id As Integer
        Public Property tipo As String = ""
        Public Property descripcion As String = ""

        Public Property adicional As String = ""

        ''' <summary>The text of the characteristic: the adicional detalle, else its description.</summary>
        Public ReadOnly Property vDetalleAdic As String
            Get
                Return If(CStr(getAdicional("detalle")), descripcion)
            End Get
        End Property

    End Class

End Namespace
