Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A currency exchange operation (nro_operacion) with an entity, booked under proceso_id; annulled
    ''' when proceso_anulado_id is set. iva and suntuario are the tax rates of its lines.
    ''' </summary>
    Public Class operacion_moneda
        Inherits EntidadBase

        ''' <summary>
        ''' Each operation's lines are loaded through lstOperacionMonedaLinea, which uses this id as
        ''' the operacion_moneda_id key.
        ''' </summary>
        Public Property id As Integer
        Public Property nro_operacion As Integer
        Public Property proceso_id As Integer
        Public Property proceso_anulado_id As Integer
        Public Property entidad_id As Integer
        ''' <summary>
        ''' Defaults to 1, the same currency id that vPagosPesos counts as pesos.
        ''' </summary>
        Public Property moneda_id As Integer = 1
        Public Property fecha As Date
        Public Property iva As Decimal
        Public Property suntuario As Decimal
        Public Property observacion As String = ""

        Private _Entidad As entidad
        Public ReadOnly Property Entidad As entidad
            Get
                Return Referencia(_Entidad, "entidad", entidad_id)
            End Get
        End Property

        Private _Proceso As proceso
        Public ReadOnly Property Proceso As proceso
            Get
                Return Referencia(_Proceso, "proceso", proceso_id)
            End Get
        End Property

        Private _lstOperacionMonedaLinea As List(Of operacion_moneda_linea)
        Public ReadOnly Property lstOperacionMonedaLinea As List(Of operacion_moneda_linea)
            Get
                If _lstOperacionMonedaLinea Is Nothing Then
                    ' The Nothing check makes the load and back-linking run only on the first
                    ' read; later reads return the same list.
                    _lstOperacionMonedaLinea = Hijos(_lstOperacionMonedaLinea, "operacion_moneda_linea", "operacion_moneda_id", id)
                    ' Gives every loaded line this very instance as its cached parent, so a line's
                    ' Operacion_moneda getter receives it instead of an empty field.
                    _lstOperacionMonedaLinea.ForEach(Sub(x) x.Operacion_moneda = Me)
                End If
                Return _lstOperacionMonedaLinea
            End Get
        End Property

        Public ReadOnly Property vAnulada As Boolean
            Get
                ' Zero means not annulled; any positive process id marks the operation as
                ' annulled.
                Return proceso_anulado_id > 0
            End Get
        End Property

        ''' <summary>The peso amounts paid in the operation (its ledger lines in pesos on payment form accounts).</summary>
        Public ReadOnly Property vPagosPesos As Decimal
            Get
                ' Sums debe over the ledger rows of this operation's process in currency 1 whose
                ' account appears in forma_pago; the query runs on every read, and If gives 0 when
                ' Escalar returns Nothing.
                Return CDec(If(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT SUM(l.debe) FROM libro_diario l WHERE l.proceso_id=@p0 AND l.moneda_id=1 AND l.cuenta_id IN (SELECT cuenta_id FROM forma_pago)", proceso_id), 0D))
            End Get
        End Property

        Public Shared Function FillListByProcesoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of operacion_moneda)
            ' Matches either key, so the list holds operations booked by the given processes and
            ' those annulled by them, in id order.
            Return Consultar(Of operacion_moneda)(Conn, "SELECT * FROM operacion_moneda WHERE proceso_id IN (@p0) OR proceso_anulado_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
