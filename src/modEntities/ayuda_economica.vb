Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' An economic aid (a loan) to a client, or a quote for one (presupuesto): neto lent at tasa_interes
    ''' percent in cuotas, with gastos charged; it may cancel earlier aids (ayuda_cancela). Annulled
    ''' when proceso_anula_id is set.
    ''' </summary>
    Public Class ayuda_economica
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nro_ayuda_economica As Integer
        Public Property proceso_id As Integer
        Public Property proceso_anula_id As Integer
        Public Property cliente_id As Integer
        Public Property entidad_id As Integer
        Public Property sucursal_id As Integer
        Public Property usuario_id As Integer
        Public Property presupuesto As Boolean
        Public Property fecha As Date
        Public Property neto As Decimal
        Public Property tasa_interes As Decimal
        Public Property cuotas As Integer = 1
        Public Property gastos As Decimal
        Public Property forma_pago_id As Integer

        Private Shared ReadOnly Property Conn As MySqlConnection
            Get
                Return ClsVariablesSesion.Instancia.getConn
            End Get
        End Property

        Private _Cliente As cliente
        ''' <summary>The client (cliente_id is the client's entity id).</summary>
        Public ReadOnly Property Cliente As cliente
            Get
                If _Cliente Is Nothing Then _Cliente = If(cliente.FillListByClienteIds(New List(Of Integer) From {cliente_id}, Conn).FirstOrDefault, New cliente)
                Return _Cliente
            End Get
        End Property

        Private _Sucursal As sucursal
        Public ReadOnly Property Sucursal As sucursal
            Get
                Return Referencia(_Sucursal, "sucursal", sucursal_id)
            End Get
        End Property

        Private _Usuario As usuario
        Public ReadOnly Property Usuario As usuario
            Get
                Return Referencia(_Usuario, "usuario", usuario_id)
            End Get
        End Property

        Private _Forma_pago As forma_pago
        Public ReadOnly Property Forma_pago As forma_pago
            Get
                Return Referencia(_Forma_pago, "forma_pago", forma_pago_id)
            End Get
        End Property

        Private _lstAyudaCancelaTer As List(Of ayuda_cancela)
        ''' <summary>The earlier aids this one cancels.</summary>
        Public ReadOnly Property lstAyudaCancelaTer As List(Of ayuda_cancela)
            Get
                Return Hijos(_lstAyudaCancelaTer, "ayuda_cancela", "ayuda_economica_id", id)
            End Get
        End Property

        Public ReadOnly Property v_PrefijoNro As String
            Get
                Return "AE " & nro_ayuda_economica
            End Get
        End Property

        Public ReadOnly Property v_FormaPago As String
            Get
                Return Forma_pago.nombre
            End Get
        End Property

        ''' <summary>neto with its interest.</summary>
        Public ReadOnly Property v_TotalConInteres As Decimal
            Get
                Return neto * (1 + tasa_interes / 100)
            End Get
        End Property

        ''' <summary>What the aid cancels of earlier ones.</summary>
        Public ReadOnly Property vTotalCancelaciones As Decimal
            Get
                Return lstAyudaCancelaTer.Sum(Function(x) x.importe)
            End Get
        End Property

        ''' <summary>neto less what it cancels: the new money of a renewal.</summary>
        Public ReadOnly Property vNetoRenovaciones As Decimal
            Get
                Return neto - vTotalCancelaciones
            End Get
        End Property

        Public ReadOnly Property vTotalGastos As Decimal
            Get
                Return gastos
            End Get
        End Property

        ''' <summary>The charges per instalment.</summary>
        Public ReadOnly Property vGastosCuotas As Decimal
            Get
                Return If(cuotas > 0, gastos / cuotas, gastos)
            End Get
        End Property

        ''' <summary>The money handed to the client: neto less cancellations and charges.</summary>
        Public ReadOnly Property v_Monto As Decimal
            Get
                Return neto - vTotalCancelaciones - vTotalGastos
            End Get
        End Property

        ''' <summary>Whether the client's lines of the aid's operation are paid off (their balance is 0).</summary>
        Public ReadOnly Property vPagado As Boolean
            Get
                If proceso_id = 0 Then Return False
                Dim Saldo = Escalar(Conn, "SELECT SUM(l.debe-l.haber) FROM libro_diario l WHERE l.entidad_id=@p0 AND (l.proceso_id=@p1 OR l.referencia=@p2)", entidad_id, proceso_id, CStr(proceso_id))
                Return Saldo IsNot Nothing AndAlso CDec(Saldo) = 0
            End Get
        End Property

        Public Shared Function FillListByProcesoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of ayuda_economica)
            Return Consultar(Of ayuda_economica)(Conn, "SELECT * FROM ayuda_economica WHERE proceso_id IN (@p0) ORDER BY id", Ids)
        End Function

        Public Shared Function FillListByProcesoAnulaIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of ayuda_economica)
            Return Consultar(Of ayuda_economica)(Conn, "SELECT * FROM ayuda_economica WHERE proceso_anula_id IN (@p0) ORDER BY id", Ids)
        End Function

        ''' <summary>
        ''' The aids dated desde..hasta (whole days) of a client (0: all), quotes or loans (presupuesto;
        ''' Nothing: both), paid or not (pagado; Nothing: both). p3 and p4 are taken and not used.
        ''' </summary>
        Public Shared Function FillListByFilter(ByVal Conn As MySqlConnection, ByVal desde As Date, ByVal hasta As Date, ByVal p3 As Date, ByVal p4 As Date,
                                                ByVal cliente_id As Integer, ByVal presupuesto As Boolean?, ByVal pagado As Boolean?) As List(Of ayuda_economica)
            Dim F As New Filtro
            F.Donde("fecha>=" & F.P(desde.Date))
            F.Donde("fecha<" & F.P(hasta.Date.AddDays(1)))
            If cliente_id > 0 Then F.Donde("cliente_id=" & F.P(cliente_id))
            If presupuesto IsNot Nothing Then F.Donde("presupuesto=" & F.P(presupuesto.Value))
            Dim Lista = F.Consultar(Of ayuda_economica)("SELECT * FROM ayuda_economica", "ORDER BY fecha, id", Conn)
            If pagado IsNot Nothing Then Lista = Lista.FindAll(Function(x) x.vPagado = pagado.Value)
            Return Lista
        End Function

    End Class

End Namespace
