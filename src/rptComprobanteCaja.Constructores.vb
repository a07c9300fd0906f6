' Constructors and lazily built data for a cash receipt report: private lists of payment-form
' entries, transfers and ledger lines, plus views derived from them on demand. The second
' constructor places the given session object in a shared instance. The cash operation and the
' closing check both read the payment-form list. The banknote movement list is gathered from
' transfers that have a process and then cached. Option Compare Text makes string comparisons such
' as the "CIERRE" check ignore case.
Option Compare Text
Imports modEntities
Partial Public Class rptComprobanteCaja
    Inherits Telerik.Reporting.Report

    Public Sub New()
        Me.InitializeComponent()
    End Sub
    Public Sub New(ByVal ClsVarSes As ClsVariablesSesion)
        Me.InitializeComponent()
        ' Replaces the shared session instance, so every reader of ClsVariablesSesion.Instancia
        ' sees this value, not only this report.
        ClsVariablesSesion.Instancia = ClsVarSes
    End Sub


#Region "Declaraciones"

    Private Property lstLD As List(Of libro_diario)
    Private Property lstTransferencia As List(Of transferencia)
    Private Property _lstCajaFormaPago As List(Of caja_forma_pago)
    Private Property lstCajaFormaPago As List(Of caja_forma_pago)
        Get
            If _lstCajaFormaPago Is Nothing Then
                _lstCajaFormaPago = New List(Of caja_forma_pago)
            End If
            Return _lstCajaFormaPago
        End Get
        Set(value As List(Of caja_forma_pago))
            _lstCajaFormaPago = value
        End Set
    End Property
    Private Property _lstCajaFormaPagoResumen As List(Of caja_forma_pago)
    Private Property lstCajaFormaPagoResumen As List(Of caja_forma_pago)
        Get
            If _lstCajaFormaPagoResumen Is Nothing Then
                _lstCajaFormaPagoResumen = New List(Of caja_forma_pago)
            End If
            Return _lstCajaFormaPagoResumen
        End Get
        Set(value As List(Of caja_forma_pago))
            _lstCajaFormaPagoResumen = value
        End Set
    End Property
    Private ReadOnly Property CajaOperacion As caja_operacion
        Get
            ' Takes the operation from the first entry. With no entries it returns a new empty
            ' caja_operacion rather than Nothing.
            If lstCajaFormaPago.Any Then
                Return lstCajaFormaPago.First.CajaOperacion
            End If
            Return New caja_operacion
        End Get
    End Property

    Public ReadOnly Property esCierreDeCaja As Boolean
        Get
            ' True when any entry is a closing, or is a transfer flagged as part of a closing.
            Return lstCajaFormaPago.Exists(Function(x) x.tipo = "CIERRE" OrElse (x.tipo = "TRANSFERENCIA" AndAlso x.vEsTransferenciaDeCierre))
        End Get
    End Property

    Private ReadOnly Property EsTransferenciaUnica As Boolean
        Get
            ' Counts only transfers with a positive id, so ids 5, 0, 0 give a count of one and the
            ' result is True. lstTransferencia must be set before this is read.
            Return lstTransferencia.FindAll(Function(x) x.id > 0).Count = 1
        End Get
    End Property

    Private Property lstBilleteMovimiento As List(Of billete_movimiento)
        Get
            ' Built once on first read and then cached. Later changes to lstTransferencia are
            ' ignored until the property is set to Nothing.
            If _lstBilleteMovimiento Is Nothing Then
                _lstBilleteMovimiento = New List(Of billete_movimiento)
                For Each t As transferencia In lstTransferencia.FindAll(Function(x) x.proceso_id > 0)
                    If t.Proceso.lstBilleteMovimiento.Any Then
                        _lstBilleteMovimiento.AddRange(t.Proceso.lstBilleteMovimiento)
                    End If
                Next
            End If

            Return _lstBilleteMovimiento
        End Get
        Set(value As List(Of billete_movimiento))
            _lstBilleteMovimiento = value
        End Set
    End Property

    Private ReadOnly Property lstBilletes As List(Of billete)
        Get
            ' Maps each movement to its billete in movement order, so one billete can appear more
            ' than once.
            Return lstBilleteMovimiento.Select(Function(x) x.Billete).ToList
        End Get
    End Property


#End Region

End Class
