' Builds a supplier account-statement report for a date range. CargarDatos fills in the header and
' stores the range, supplier and filters in fields, then calls BuscarProvAnti. BuscarProvAnti
' loads the supplier's journal lines and their related documents, nets advances against those
' lines, and drops groups that balance out. CargarDatos then binds the resulting lists to the
' crosstabs, attaches the rptRemitosPendientes subreport and hides empty sections.
Option Compare Text

Imports System.Linq
Imports System.Windows.Forms
Imports modEntities
Imports modFunciones
Imports modFunciones.FuncUtiles

Partial Public Class rptEstCtaProveedor
    Inherits Telerik.Reporting.Report



    ''' <summary>
    ''' CargarDatos sets these query inputs before BuscarProvAnti and getId read them.
    ''' </summary>
    Dim desde As Date
    Dim hasta As Date
    Dim proveedor As proveedor
    Dim conciliados As Boolean?
    Dim reg_real As Boolean?

    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents ctbEstadoCuenta As Telerik.Reporting.Crosstab
    Friend WithEvents ctbPendientes As Telerik.Reporting.Crosstab
    Friend WithEvents txtPagosPend As Telerik.Reporting.TextBox
    Friend WithEvents ctbSaldo As Telerik.Reporting.Crosstab
    Friend WithEvents srpRemitos As Telerik.Reporting.SubReport
    Friend WithEvents txtRemitos As Telerik.Reporting.TextBox
    Friend WithEvents ctbAnticipos As Telerik.Reporting.Crosstab
    Friend WithEvents txtAnticipos As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Proveedor must not be Nothing, because its razon_social, Entidad and entidad_id are read
    ''' without a check.
    ''' </summary>
    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date,
                           ByVal Proveedor As proveedor,
                           Optional ByVal conciliados As Boolean? = Nothing,
                           Optional ByVal Real As Boolean? = Nothing)

        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        Me.txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbNewLine
        Me.txtFechas.Value &= "Proveedor: " & Proveedor.razon_social


        Dim fh = ClsMain.FechaHora
        Me.txtImpresion.Value = "Impresión: " & fh.ToShortDateString & " " &
                                    fh.ToShortTimeString

        ' These assignments must come before BuscarProvAnti, which uses every one of them in its
        ' queries.
        Me.desde = desde
        Me.hasta = hasta
        Me.proveedor = Proveedor
        Me.conciliados = conciliados
        Me.reg_real = Real
        BuscarProvAnti()

        Me.ctbEstadoCuenta.DataSource = (From l In lstLD
                                         Select New Model.cell(l)).ToList

        ' Crosstab1 gets the same list object, so both crosstabs show the same rows.
        Me.Crosstab1.DataSource = Me.ctbEstadoCuenta.DataSource
        BuscarDatosPend()

        Me.ctbPendientes.DataSource = (From pp In lstPend
                                       Select New Model.cellPend(pp) _
                                       ).ToList


        ' This is an inner join, so an advance whose proceso_id has no match in lstProcAntic does
        ' not appear. MonedaLocal uses the plain name when moneda_id is 1 and the
        ' base-plus-quotation text otherwise.
        Me.ctbAnticipos.DataSource = (From l In lstAntic
                                      Join p In lstProcAntic _
                                          On l.proceso_id Equals p.id
                                      Select l.comprobante, Comprob = getComprobante(l), l.vencimiento,
                                          FechaCompro = getFechaCompro(l), l.debe, l.haber,
                                          DebeCot = l.Moneda.Cotizar(l.debe), HaberCot = l.Moneda.Cotizar(l.haber),
                                          l.proceso_id, l.moneda_id,
                                          MonedaLocal = If(l.moneda_id = 1, l.Moneda.v_Base_o_Moneda.nombre, l.Moneda.v_BaseYCotizacion),
                                          l.saldo).ToList

        Me.ctbSaldo.DataSource = (From l In lstSaldoFinal
                                  Select New Model.cellSaldo(l) _
                                  ).ToList

        ' The subreport is loaded for the supplier's entity first, then wrapped in an
        ' InstanceReportSource so that this loaded instance is the one rendered.
        Dim rptRemitos As New rptRemitosPendientes(ClsVariablesSesion.Instancia)

        rptRemitos.CargarDatos(Proveedor.Entidad)
        Dim irsRemitos = New Telerik.Reporting.InstanceReportSource()
        irsRemitos.ReportDocument = rptRemitos
        Me.srpRemitos.ReportSource = irsRemitos

        If Me.srpRemitos.ReportSource Is Nothing Then
            Me.txtRemitos.Visible = False
            Me.srpRemitos.Visible = False
        End If


        ' The warning appears only when the statement, pending and advance lists are all empty and
        ' the subreport header is hidden. The report is still built after it.
        If lstLD.Count = 0 And lstPend.Count = 0 And lstAntic.Count = 0 And Me.txtRemitos.Visible = False Then
            MessageBox.Show("No se encontraron resultados para la fecha indicada.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        Me.txtPagosPend.Visible = lstPend.Count > 0
        Me.ctbPendientes.Visible = lstPend.Count > 0

        Me.txtAnticipos.Visible = lstAntic.Count > 0
        Me.ctbAnticipos.Visible = lstAntic.Count > 0

        ' The balance crosstab shows if either list has rows; for example, 0 pending and 2
        ' advances still shows it.
        Me.ctbSaldo.Visible = lstPend.Count > 0 Or lstAntic.Count > 0




    End Sub

    Private Sub BuscarProvAnti()
        ' These are the payment methods for suppliers of type ANTICIPO. The distinct parent ids of
        ' their accounts are the advance accounts queried below.
        Dim lstF = (From x In ClsEnumerados.Instancia.Formas_Pago
                   Where x.aplicable.Contains("PROVEEDOR") And x.tipo = "ANTICIPO" Select x).ToList

        Dim idsCuentasMadre As List(Of Integer) = (From x In lstF Select x.Cuenta.madre_id).Distinct.ToList

        Dim idsCtasMadres As List(Of Integer) = New List(Of Integer)

        ' The main supplier parent account comes from a parameter, with the literal as a fallback.
        ' CInt throws if the stored value is not numeric.
        idsCtasMadres.Add(CInt(parametro.GetValor("CUENTA MADRE PROVEEDOR", CStr(21100000), "")))

        FuncUtiles.ListaToString(idsCtasMadres)

        Me.lstLD = libro_diario.FillListCuentaProveedor(ClsVariablesSesion.Instancia.getConn,
                                    idsCtasMadres,
                                    desde,
                                    hasta, Me.proveedor.entidad_id,
                                    0, conciliados, reg_real,
                                    False, False)


        ' Lines from the advance accounts are appended to the supplier-account lines. The two
        ' queries differ only in the account list and the last flag.
        lstLD.AddRange(libro_diario.FillListCuentaProveedor(ClsVariablesSesion.Instancia.getConn,
                                    idsCuentasMadre,
                                    desde,
                                    hasta, Me.proveedor.entidad_id,
                                    0, conciliados, reg_real,
                                    False, True))


        ' Distinct process ids of the statement lines are the key for every related-document
        ' lookup below.
        Me.lstProc = (From l In lstLD
                     Group By l.proceso_id Into Group
                    Select Group.First().proceso_id).ToList


        Me.lstFac = factura.FillListByProcesoIds(lstProc, ClsVariablesSesion.Instancia.getConn)
        If lstFac.Count > 0 Then
            Me.lstLinFac = factura_linea.FillListByFacturaIDS((From x In lstFac Select x.id).ToList, ClsVariablesSesion.Instancia.getConn)
        End If


        Me.lstGas = gasto.FillListByProcesoIds(lstProc, ClsVariablesSesion.Instancia.getConn)
        If lstGas.Count > 0 Then
            Me.lstLinGas = gasto_linea.FillListByGastoIds((From x In lstGas Select x.id).ToList, ClsVariablesSesion.Instancia.getConn)
        End If

        ' lstOrdPag gathers orders from supplier payments, from withholdings and from the
        ' processes themselves, so one order can appear twice. getId takes the first match.
        Me.lstPagProv.AddRange(pago_prov.FillListByProcesoIds(Me.lstProc, ClsVariablesSesion.Instancia.getConn))
        If lstPagProv.Count > 0 Then _
            Me.lstOrdPag.AddRange(orden_pago.FillListByIds((From x In lstPagProv Select x.orden_pago_id).ToList, ClsVariablesSesion.Instancia.getConn))

        Me.lstOrdPagRet.AddRange(orden_pago_retencion.FillListByProcesoIds(Me.lstProc, ClsVariablesSesion.Instancia.getConn))
        If lstOrdPagRet.Count > 0 Then _
            Me.lstOrdPag.AddRange(orden_pago.FillListByIds((From x In lstOrdPagRet Select x.orden_pago_id).ToList, ClsVariablesSesion.Instancia.getConn))


        Me.lstOrdPag.AddRange(orden_pago.FillListByProcesoIds(Me.lstProc, ClsVariablesSesion.Instancia.getConn))


        ' These are opening-balance lines up to the day before desde, with no start date passed.
        ' Advances already used by that day are added to them.
        Me.lstSalECIni = libro_diario.FillListCuentaProveedor(ClsVariablesSesion.Instancia.getConn,
                                    idsCtasMadres,
                                    Nothing,
                                    desde.AddDays(-1), Me.proveedor.entidad_id,
                                    0, conciliados, reg_real,
                                    True, False)

        Dim lstAn = libro_diario.FillListAnticiposUsadosProveedor(ClsVariablesSesion.Instancia.getConn, idsCuentasMadre, desde.AddDays(-1),
                                                                 proveedor.entidad_id, 0, conciliados, reg_real)

        Me.lstSalECIni.AddRange(lstAn)

        BuscarDatosAntic()


        ' Each advance is netted against statement lines with the same ent_id and factura_id. A
        ' positive advance reduces debit lines and takes the line's process; for example, debe 100
        ' with an advance of 30 leaves 70. Otherwise, credit lines drop by v_ImporteAcreedor and
        ' any other line has its debe zeroed.
        For Each ant In lstAntic
            ' ToList takes a snapshot, so lines can be removed from lstLD inside the loop.
            For Each l In Me.lstLD.Where(Function(ld) _
                        ld.ent_id = ant.ent_id And
                        ld.factura_id = ant.factura_id).ToList

                If ant.v_Importe > 0 Then
                    If l.debe > 0 Then
                        If ant.proceso_id <> l.proceso_id Then
                            ant.proceso_id = l.proceso_id
                        End If
                        l.debe -= ant.v_Importe
                    End If
                Else
                    If l.haber > 0 Then
                        l.haber -= ant.v_ImporteAcreedor
                    Else
                        l.debe = 0
                    End If

                End If

                ' A line whose amount rounds to zero at two decimals is fully covered and is
                ' dropped.
                If Math.Round(l.v_Importe, 2) = 0 Then
                    Me.lstLD.Remove(l)
                End If
            Next
        Next

        ' The advances' processes, including reassigned ones, are deduplicated by id, keeping the
        ' first. They feed the join in CargarDatos.
        lstProcAntic.AddRange(proceso.FillListByProcesoIds((From x In lstAntic Select x.proceso_id).ToList, ClsVariablesSesion.Instancia.getConn))


        Me.lstProcAntic = (From x In lstProcAntic
                     Group By x.id Into Group
                    Select Group.First()).ToList

        ' Lines are grouped by getId and due date. A group whose debits minus credits round to
        ' zero is removed entirely; for example, debe 100 and haber 100 with the same id and date.
        ' ToList materializes the groups before RemoveAll changes lstLD.
        For Each ld In (From l In lstLD
                        Group By id = getId(l), l.vencimiento.Date Into Group).ToList
            If Math.Round(ld.Group.Sum(Function(x) x.debe - x.haber), 2) = 0 Then
                ' getId runs before the date is read, so any vencimiento it rewrites is the one
                ' compared, just as when the key was built.
                lstLD.RemoveAll(Function(l) getId(l) = ld.id AndAlso l.vencimiento.Date = ld.Date)
            End If
        Next

        SetearSaldosEstCta()

        SetearSaldosAntic()

    End Sub

    ''' <summary>
    ''' Returns the grouping id for a line by trying, in order: a payment order matched by
    ''' cbte_prov, a supplier payment matched by process and invoice, a withholding matched by
    ''' num_comprob, and finally the line's own proceso_id.
    ''' </summary>
    Private Function getId(ByVal l As libro_diario) As Integer

        ' Every line due before desde returns -1, so those lines group only by date.
        If l.vencimiento < desde Then
            Return -1
        End If

        Dim op = lstOrdPag.Find(Function(x) _
                                                x.cbte_prov = l.comprobante)

        If Not op Is Nothing Then
            Return op.id
        End If

        Dim pp = lstPagProv.Find(Function(x) x.Proceso_id = l.proceso_id AndAlso x.libroD.factura_id = l.factura_id)
        If Not pp Is Nothing Then
            ' When the payment has its own journal line, the statement line takes that line's due
            ' date, which changes its grouping date.
            If pp.libro_diario_id > 0 Then l.vencimiento = pp.LibroDiario.vencimiento
            Return pp.orden_pago_id
        End If

        Dim ops = lstOrdPagRet.Find(Function(x) _
                                                 x.num_comprob = l.comprobante)
        If Not ops Is Nothing Then
            Return ops.orden_pago_id
        End If

        Return l.proceso_id
    End Function


End Class
