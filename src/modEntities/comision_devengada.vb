Namespace Global.modEntities

    ''' <summary>A commission accrued to a user on an invoice (table comision_devengada): total_calculo of the base importe under a plan.</summary>
    Public Class comision_devengada
        Inherits EntidadBase

        Public Property id As Integer
        Public Property comision_id As Integer
        Public Property factura_id As Integer
        Public Property usuario_id As Integer
        Public Property proceso_id As Integer
        Public Property importe As Decimal
        Public Property total_calculo As Decimal

        Private _Comision As comision
        Public ReadOnly Property Comision As comision
            Get
                Return Referencia(_Comision, "comision", comision_id)
            End Get
        End Property

        ''' <summary>The accrued commissions that Condicion accepts, read from the table on every call (so Recargar changes nothing).</summary>
        Public Shared Function GetWhere(ByVal Condicion As Func(Of comision_devengada, Boolean), Optional ByVal Recargar As Boolean = False) As List(Of comision_devengada)
            Return Todos(Of comision_devengada)("comision_devengada").Where(Condicion).ToList()
        End Function

    End Class

End Namespace
