Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A payment planned on a pre-invoice (table prefactura_pago): its method, amount and, on current account, its instalments.</summary>
    Public Class prefactura_pago
        Inherits EntidadBase

        Public Property id As Integer
        Public Property prefactura_id As Integer
        Public Property forma_pago_id As Integer
        Public Property moneda_id As Integer = 1
        Public Property importe As Decimal
        Public Property recargo As Decimal
        Public Property cuotas As Integer

        Private _FormaPago As forma_pago
        Public ReadOnly Property FormaPago As forma_pago
            Get
                Return Referencia(_FormaPago, "forma_pago", forma_pago_id)
            End Get
        End Property

        ''' <summary>The current-account terms of the payment (its cuotas).</summary>
        Public ReadOnly Property PrepagoCtacte As prefactura_pago
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property v_FormaPagoNombre As String
            Get
                Return FormaPago.nombre
            End Get
        End Property

        ''' <summary>The amount with its surcharge.</summary>
        Public ReadOnly Property v_total As Decimal
            Get
                Return importe + recargo
            End Get
        End Property

        ''' <summary>One instalment in the payment's currency (the whole total with no instalments).</summary>
        Public ReadOnly Property vImporteCuotaMoneda As Decimal
            Get
                Return If(cuotas > 0, v_total / cuotas, v_total)
            End Get
        End Property

        Public Shared Function FillListByPreFacturaIds(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of prefactura_pago)
            Return Consultar(Of prefactura_pago)(Conn, "SELECT * FROM prefactura_pago WHERE prefactura_id IN (@p0) ORDER BY id", ids)
        End Function

    End Class

End Namespace
