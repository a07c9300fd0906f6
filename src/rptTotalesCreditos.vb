''' <summary>
''' Builds a credit totals report from journal entries. CargarDatos first collects the account ids
''' of the economic aid types into interest, VAT, fee and penalty lists. It then groups the entries
''' by account, voucher, due date and installment, and binds the summaries to ctbTotales.
''' getCuentaDesc labels each group from those lists, so they must be filled before the grouping
''' runs.
''' </summary>
Public Class rptTotalesCreditos

    ''' <summary>
    ''' Set by CargarDatos and read only by getCuentaDesc while the grouping projection runs.
    ''' </summary>
    Dim lstCtasIntId As New List(Of Integer),
        lstCtasIvaId As New List(Of Integer),
        lstCtasGastosCuota As New List(Of Integer),
        lstCtasPunId As New List(Of Integer)

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ClsVarSes As modEntities.ClsVariablesSesion)
        InitializeComponent()
        ' Stores the session variables in the shared instance used elsewhere through modEntities.
        modEntities.ClsVariablesSesion.Instancia = ClsVarSes
    End Sub

    Public Sub CargarDatos(lstLD As List(Of modEntities.libro_diario), Optional ByVal fecha As DateTime = Nothing)
        ' An omitted date arrives as Nothing, which for DateTime equals its minimum value, so
        ' today's date is used.
        If fecha = Nothing Then fecha = modEntities.ClsMain.FechaHoy

        lstCtasIntId = modEntities.ClsEnumerados.Instancia.lstAyudaEconomicaTipo.Select(Function(x) x.cuenta_interes_id).Distinct.ToList
        lstCtasIvaId = modEntities.ClsEnumerados.Instancia.lstAyudaEconomicaTipo.Select(Function(x) x.cuenta_iva_id).Distinct.ToList
        lstCtasGastosCuota = modEntities.ClsEnumerados.Instancia.lstAyudaEconomicaTipo.Select(Function(x) x.cuenta_gasto_cuota_fijo_id).ToList
        lstCtasGastosCuota.AddRange(modEntities.ClsEnumerados.Instancia.lstAyudaEconomicaTipo.Select(Function(x) x.cuenta_gasto_cuota_porc_id).ToList)
        lstCtasGastosCuota.AddRange(modEntities.ClsEnumerados.Instancia.lstAyudaEconomicaTipo.Select(Function(x) x.cuenta_iva_gastos_cuota_id).Distinct.ToList)
        ' Merges the fixed fee, percentage fee and fee VAT accounts, then drops zero ids and
        ' duplicates.
        lstCtasGastosCuota = lstCtasGastosCuota.FindAll(Function(x) x <> 0).Distinct.ToList

        Dim cta_punitorios As String = modEntities.parametro.GetValor("CUENTA INTERES PUNITORIO", CStr(11410004), "Cuenta contable para el devengamiento de intereses punitorios")
        lstCtasPunId.Add(cta_punitorios)

        ' pagado is the debit sum unless v_Importe sums below zero, and then it is 0. tipo is
        ' "Pagado" when v_Importe nets to zero, otherwise "Vencido" if the due date is before
        ' fecha, else "A Vencer".
        ctbTotales.DataSource = lstLD.GroupBy(Function(ld) New With {Key ld.cuenta_id, Key ld.comprobante, Key .vencimiento = ld.vencimiento, Key ld.cuota}, Function(a, b) New With {a.cuenta_id, a.comprobante, a.vencimiento, a.cuota, .l = b}) _
        .Select(Function(a) New With {a.cuenta_id _
                                      , .vCuenta = getCuentaDesc(a.cuenta_id) _
                                      , a.comprobante _
                                      , a.cuota _
                                      , a.vencimiento _
                                      , .pagado = If(a.l.Sum(Function(x) x.v_Importe) < 0, 0, a.l.Sum(Function(x) x.debe)) _
                                      , .abierto = If(a.l.Sum(Function(x) x.v_ImporteAcreedor) <= 0, 0, a.l.Sum(Function(x) x.haber)) _
                                      , .debe = a.l.Sum(Function(x) x.debe) _
                                      , .haber = a.l.Sum(Function(x) x.haber) _
                                      , .tipo = If(a.l.Sum(Function(x) x.v_Importe) = 0, "Pagado", If(a.vencimiento < fecha, "Vencido", "A Vencer"))
                                  }).ToList
    End Sub

    ''' <summary>
    ''' Checks run in order, so an id in several lists takes the first label. Any unmatched id is
    ''' "Capital".
    ''' </summary>
    Private Function getCuentaDesc(cuenta_id As Integer) As String
        If lstCtasIntId.Contains(cuenta_id) Then
            Return "Interés"
        ElseIf lstCtasIvaId.Contains(cuenta_id) Then
            Return "Iva Int"
        ElseIf lstCtasGastosCuota.Contains(cuenta_id) Then
            Return "Gasto Cob"
        ElseIf lstCtasPunId.Contains(cuenta_id) Then
            Return "Punitorio"
        Else
            Return "Capital"
        End If
    End Function

End Class
