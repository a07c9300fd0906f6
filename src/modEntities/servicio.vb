Namespace Global.modEntities

    ''' <summary>
    ''' A service that is sold or bought (table servicio). tipo holds its kinds, comma-separated (SENIA,
    ''' GARANTIA, COMISIONABLE, REFINANCIACION, GASTO, SERVICIO, MERCADERIA, ...); Cuenta is its account and
    ''' ctaItems the account of its items.
    ''' </summary>
    Public Class servicio
        Inherits EntidadBase

        Public Property id As Integer
        Public Property descripcion As String = ""
        Public Property tipo As String = ""
        ''' <summary>Who the service applies to: CLIENTE, PROVEEDOR, ...</summary>
        Public Property aplicable As String = ""
        Public Property cuenta_id As Integer
        Public Property cuenta_items_id As Integer
        Public Property nombre As String = ""
        Public Property es_mov_intermedio As Boolean
        Public Property suma_intereses_tarjeta As Boolean

        Private _Cuenta As cuenta
        Public ReadOnly Property Cuenta As cuenta
            Get
                Return Referencia(_Cuenta, "cuenta", cuenta_id)
            End Get
        End Property

        Private _ctaItems As cuenta
        Public ReadOnly Property ctaItems As cuenta
            Get
                Return Referencia(_ctaItems, "cuenta", cuenta_items_id)
            End Get
        End Property

        ''' <summary>Whether the service is a deposit (SENIA among its kinds).</summary>
        Public ReadOnly Property es_senia As Boolean
            Get
                Return vEsTipo("SENIA")
            End Get
        End Property

        ''' <summary>Whether Clase is one of the kinds in tipo (case-insensitive).</summary>
        Public Function vEsTipo(ByVal Clase As String) As Boolean
            Return tipo.ToUpper().Split(","c).Select(Function(x) x.Trim()).Contains(Clase.ToUpper())
        End Function

        Public Shared Function GetWhere(ByVal Condicion As Func(Of servicio, Boolean)) As List(Of servicio)
            Return Todos(Of servicio)("servicio").Where(Condicion).ToList()
        End Function

    End Class

End Namespace
