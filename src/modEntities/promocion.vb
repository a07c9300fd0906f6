Namespace Global.modEntities

    ''' <summary>
    ''' A promotion of a company (table promocion): a discount (bonificacion, booked to cuenta_id) or a
    ''' surcharge (to cuenta_recargo_id), for the sales it is aplicable to, in force from fecha_inicio
    ''' to fecha_fin (unset: open).
    ''' </summary>
    Public Class promocion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property empresa_id As Integer
        Public Property descripcion As String = ""
        Public Property aplicable As String = ""
        Public Property bonificacion As Boolean = True
        Public Property cuenta_id As Integer
        Public Property cuenta_recargo_id As Integer
        Public Property fecha_inicio As Date
        Public Property fecha_fin As Date

        Private _Cuenta As cuenta
        Public ReadOnly Property Cuenta As cuenta
            Get
                Return Referencia(_Cuenta, "cuenta", cuenta_id)
            End Get
        End Property

        ''' <summary>Whether it is in force on Fecha's day.</summary>
        Public Function vPromocionActiva(ByVal Fecha As Date) As Boolean
            Return fecha_inicio.Date <= Fecha.Date AndAlso (fecha_fin = Nothing OrElse fecha_fin.Date >= Fecha.Date)
        End Function

    End Class

End Namespace
