' Builds the data source for the ctbTodo crosstab of a customer account statement. CargarCrossTab
' adds synthetic balance rows for before and after the period through AgregarSaldo, joins the
' current-account entries to processes, invoices and receipts to label, date and flag each row,
' then appends credit-in-favor and SEÑAS entries as rows of the same shape. The shared
' getSaldoAcumulado functions keep separate running totals for those three streams. Option Compare
' Text makes string comparisons in this file case-insensitive.
Option Compare Text

Imports Telerik.Reporting.Processing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones

Partial Public Class rptEstCtaGarsania_AntesDeT2019
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Fills lstCC from lstLibroDiarioCC, lstLibroDiarioCF and lstLibroDiarioSenia and binds it to
    ''' ctbTodo. The balance rows must be added before the join, because they only reach the output
    ''' through it.
    ''' </summary>
    Private Sub CargarCrossTab()
        Dim tieneSaldoAnterior As Boolean

        'quito los registros que no queremos
        lstLibroDiarioCC.RemoveAll(Function(x) x.proceso_id = 0)

        'busco saldos del cliente (posterior y anterior)
        Dim saldosAntes As List(Of libro_diario) = libro_diario.FillEstCtaCliFechaOperacion(cliente.id, Date.MinValue, desde.AddDays(-1), True, True, lstSucIds, Nothing, conciliado, True)
        ' The earlier balance covers everything from Date.MinValue up to the day before desde. Its
        ' rows are added with posterior False.
        AgregarSaldo(lstLibroDiarioCC, saldosAntes, False)
        ' The later balance starts the day after hasta. Its rows are added with posterior True.
        Dim saldosDespues As List(Of libro_diario) = libro_diario.FillEstCtaCliFechaOperacion(cliente.id, hasta.AddDays(1), Date.MinValue, True, True, lstSucIds, Nothing, conciliado, True)
        AgregarSaldo(lstLibroDiarioCC, saldosDespues, True)

        ' This is True only when the list holds entries and the later-balance query returned any.
        ' Each CTA CTE row carries it as filaTotal. And evaluates both sides.
        tieneSaldoAnterior = lstLibroDiarioCC.Count > 0 And saldosDespues.Count > 0

        ' The inner join drops any entry whose proceso_id has no matching proceso. Find also
        ' matches on anulado, so an annulling process is linked to the document it annulled, and
        ' only the first match is kept. Entries are kept to the chosen branches, or all with none
        ' chosen, as the balance query does.
        Dim detalleCC = From ld In lstLibroDiarioCC Where lstSucIds.Count = 0 OrElse lstSucIds.Contains(ld.sucursal_id)
                        Join p In lstProcesos On ld.proceso_id Equals p.id
                        Select ld,
                            p,
                            f = lstFacturas.Find(Function(x) x.proceso_id = ld.proceso_id Or x.anulado = ld.proceso_id),
                            r = lstRecibos.Find(Function(x) x.proceso_id = ld.proceso_id Or x.anulado = ld.proceso_id)

        ' A missing invoice or receipt is replaced by a new empty object, so the later f.id > 0
        ' and r.id > 0 tests never touch Nothing. A row is marcado only when no receipt matched
        ' and lstDeudaCC has an entry with the same comprobante, cuota, cuenta_id and sucursal_id.
        Dim detalle = detalleCC.Select(
            Function(a) New With {
                        a.ld,
                        a.p,
                        .f = If(a.f Is Nothing, New factura, a.f),
                        .r = If(a.r Is Nothing, New recibo, a.r),
                        .marcado = a.r Is Nothing And lstDeudaCC.Exists(
                            Function(x) x.comprobante = a.ld.comprobante And x.cuota = a.ld.cuota And x.cuenta_id = a.ld.cuenta_id And x.sucursal_id = a.ld.sucursal_id)
                    })

        ' Label priority: balance text, then invoice, then receipt, then category plus
        ' comprobante. Only marcado rows (marca1) can be overdue (marca2), and only when their due date is before
        ' today.
        Dim lstCC = detalle.Select(
            Function(a) New With {
                        .id = a.ld.id,
                        .proceso_id = a.ld.proceso_id,
                        .debe = a.ld.debe,
                        .haber = a.ld.haber,
                        .vDebePeso = a.ld.vDebePeso,
                        .vHaberPeso = a.ld.vHaberPeso,
                        .moneda_base_id = a.ld.Moneda.v_Base_o_Moneda.id,
                        .vMonedaBase = a.ld.Moneda.v_Base_o_Moneda.nombre,
                        .moneda_orden = a.ld.Moneda.v_Base_o_Moneda.orden,
                        .vencimiento = a.ld.vencimiento,
                        .cuota = a.ld.cuota,
                        .cuotas = a.ld.cuotas,
                        .cuota_cuotas = a.ld.cuota_cuotas,
                        .comprobante = a.ld.comprobante,
                        .sucursal_id = a.ld.sucursal_id,
                        .vDetalle = If(a.ld.proceso_id = 0,
                                                       "Saldo al " & desde.ToShortDateString,
                                                       If(a.f.id > 0,
                                                          a.f.v_PrefijoTipoNro,
                                                          If(a.r.id > 0,
                                                             a.r.v_PrefijoTipoNro, a.p.v_CategoriaNombre & " " & a.ld.comprobante))),
                        .fecha_operacion = If(a.ld.proceso_id = 0,
                                        a.ld.vencimiento,
                                        If(a.f.id > 0,
                                           a.f.fecha,
                                           If(a.r.id > 0,
                                              a.r.fechahora, a.p.fechahora))),
                        .Anulado = If(a.f.anulado > 0 Or a.r.anulado > 0, "A", ""),
                        .desde = desde,
                        .fHasta = hasta,
                        .Cuenta_Descripcion = a.ld.Cuenta_Descripcion,
                        .marca1 = a.marcado,
                        .marca2 = a.marcado And a.ld.vencimiento < ClsMain.FechaHoy,
                        .posterior = a.ld.proceso_id = 0 And a.ld.vencimiento.Date > hasta.Date,
                        .filaTotal = tieneSaldoAnterior,
                        .tipo = "CTA CTE"
                    }).ToList

        ' Credit-in-favor entries are added without the branch filter or the join, with every flag
        ' False. Each member must keep the same name, type and order as in lstCC: only then is the
        ' anonymous type identical, so AddRange compiles.
        lstCC.AddRange(lstLibroDiarioCF.Select(
            Function(ld) New With {
                        .id = ld.id,
                        .proceso_id = ld.proceso_id,
                        .debe = ld.debe,
                        .haber = ld.haber,
                        .vDebePeso = ld.vDebePeso,
                        .vHaberPeso = ld.vHaberPeso,
                        .moneda_base_id = ld.Moneda.v_Base_o_Moneda.id,
                        .vMonedaBase = ld.Moneda.v_Base_o_Moneda.nombre,
                        .moneda_orden = ld.Moneda.v_Base_o_Moneda.orden,
                        .vencimiento = ld.vencimiento,
                        .cuota = ld.cuota,
                        .cuotas = ld.cuotas,
                        .cuota_cuotas = ld.cuota_cuotas,
                        .comprobante = ld.comprobante,
                        .sucursal_id = ld.sucursal_id,
                        .vDetalle = "CREDITO A FAVOR",
                        .fecha_operacion = ld.vencimiento,
                        .Anulado = "",
                        .desde = desde,
                        .fHasta = hasta,
                        .Cuenta_Descripcion = ld.Cuenta_Descripcion,
                        .marca1 = False,
                        .marca2 = False,
                        .posterior = False,
                        .filaTotal = False,
                        .tipo = "CREDITO A FAVOR"
                    }).ToList)

        ' SEÑAS entries follow the same rule as the credit rows: identical member names, types and
        ' order, with the flags fixed to False.
        lstCC.AddRange(lstLibroDiarioSenia.Select(
            Function(ld) New With {
                        .id = ld.id,
                        .proceso_id = ld.proceso_id,
                        .debe = ld.debe,
                        .haber = ld.haber,
                        .vDebePeso = ld.vDebePeso,
                        .vHaberPeso = ld.vHaberPeso,
                        .moneda_base_id = ld.Moneda.v_Base_o_Moneda.id,
                        .vMonedaBase = ld.Moneda.v_Base_o_Moneda.nombre,
                        .moneda_orden = ld.Moneda.v_Base_o_Moneda.orden,
                        .vencimiento = ld.vencimiento,
                        .cuota = ld.cuota,
                        .cuotas = ld.cuotas,
                        .cuota_cuotas = ld.cuota_cuotas,
                        .comprobante = ld.comprobante,
                        .sucursal_id = ld.sucursal_id,
                        .vDetalle = "SEÑAS",
                        .fecha_operacion = ld.vencimiento,
                        .Anulado = "",
                        .desde = desde,
                        .fHasta = hasta,
                        .Cuenta_Descripcion = ld.Cuenta_Descripcion,
                        .marca1 = False,
                        .marca2 = False,
                        .posterior = False,
                        .filaTotal = False,
                        .tipo = "SENIA"
                    }).ToList)

        ' The crosstab reads these rows by property name, so renaming a member here also requires
        ' changing the report bindings.
        ctbTodo.DataSource = lstCC
    End Sub

    ''' <summary>
    ''' Adds to lstLD one summary row per base currency of lstSaldo, with proceso_id 0. An empty
    ''' lstSaldo adds no rows, but lstProcesos is still checked. Both kinds of balance row are later
    ''' labelled "Saldo al" plus desde; only posterior tells them apart.
    ''' </summary>
    Private Sub AgregarSaldo(lstLD As List(Of libro_diario), lstSaldo As List(Of libro_diario), posterior As Boolean)
        'chequean listas
        If Not lstProcesos.Exists(Function(x) x.id = 0) Then
            ' The balance rows, with proceso_id 0, survive the inner join in CargarCrossTab only
            ' if lstProcesos holds a process with id 0, which this check provides for.
            lstProcesos.Add(New proceso)
        End If

        'agrego los saldos
        For Each gp_ld In (From l In lstSaldo
                           Group By l.Moneda.v_Base_o_Moneda.id Into Group
                           Select First = Group.First,
                           v_Importe = Group.Sum(Function(x) x.v_Importe)).ToList

            ' The sign of the group sum picks the side. For example, 150 gives debe 150 and haber
            ' 0, while -80 gives haber 80 and debe 0. A sum of exactly 0 lands in the else branch
            ' with both sides 0.
            Dim ldSaldo As New libro_diario
            With ldSaldo
                .id = 0
                .proceso_id = 0
                ' The branch comes from the first entry of the group, so the branch filter in
                ' CargarCrossTab keeps or drops the whole currency balance based on that one
                ' entry.
                .sucursal_id = gp_ld.First.sucursal_id
                .moneda_id = gp_ld.First.Moneda.v_Base_o_Moneda.id
                If gp_ld.v_Importe > 0 Then
                    .debe = gp_ld.v_Importe
                    .haber = 0
                Else
                    .haber = gp_ld.v_Importe * -1
                    .debe = 0
                End If
                If posterior Then
                    ' Placed one day past hasta; posterior later tests for a date after
                    ' hasta.
                    .vencimiento = hasta.Date.AddDays(1)

                    .comprobante = " Posterior"
                Else
                    ' Dated the day before desde. CargarCrossTab uses vencimiento as
                    ' fecha_operacion for proceso_id 0, and the posterior test is False here as
                    ' long as desde is not after hasta.
                    .vencimiento = desde.Date.AddDays(-1)

                    .comprobante = " Saldo Anterior"
                End If
            End With

            lstLD.Add(ldSaldo)
        Next
    End Sub

    ''' <summary>
    ''' Pairs a Boolean key with a display string.
    ''' </summary>
    Private Class Booleano
        Public Property id As Boolean
        Public Property valor As String
        Public Sub New(i As Boolean, val As String)
            id = i
            valor = val
        End Sub
    End Class

    ''' <summary>
    ''' Adds saldo to the shared _acumulado and returns the new total, so successive calls produce a
    ''' running balance: 100 then -30 return 100 then 70. Because the field is Shared, the total
    ''' carries over between calls and between report instances until it is reset.
    ''' </summary>
    Public Shared Function getSaldoAcumulado(saldo As Double) As Decimal
        _acumulado += CDbl(saldo)

        Return _acumulado
    End Function

    ''' <summary>
    ''' Same running total as getSaldoAcumulado, kept in _acumuladoCF so the credit-in-favor stream
    ''' never mixes with the current-account total.
    ''' </summary>
    Public Shared Function getSaldoAcumuladoCF(saldo As Double) As Decimal
        _acumuladoCF += CDbl(saldo)

        Return _acumuladoCF
    End Function

    ''' <summary>
    ''' Running total for the SEÑAS stream in _acumuladoSenia, independent of the other two
    ''' accumulators.
    ''' </summary>
    Public Shared Function getSaldoAcumuladoSenia(saldo As Double) As Decimal
        _acumuladoSenia += CDbl(saldo)

        Return _acumuladoSenia
    End Function

    ''' <summary>
    ''' Returns the service's es_senia flag, in a form that can be passed as a predicate.
    ''' </summary>
    Private Shared Function esSenia(s As servicio) As Boolean
        Return s.es_senia
    End Function
End Class
