' Builds a cash-flow report for a date range from journal entries (libro_diario), optionally
' limited to one branch and filtered by the reconciled and Real flags. CargarDatos writes the
' header text, resets the conTotal parameter, loads the entries, then batch-loads their processes,
' cheques, suppliers and payments and binds one projected row list to two crosstabs. It also fills
' the shared lstAcumular list, which getAcumulado sums into running balances. CargarDatos must
' therefore run before getAcumulado, and its last call replaces that list for every instance. At
' binding time the conTotal parameter decides which of the two crosstabs is shown.
Option Compare Text

Imports modEntities
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptFlujoFondos
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Shared, not per instance: CargarDatos writes it and the shared getAcumulado reads it.
    ''' </summary>
    Shared lstAcumular As New List(Of libro_diario)

    ''' <summary>
    ''' Stores the given session as the shared instance that CargarDatos later reads for the branch
    ''' logo and database connections.
    ''' </summary>
    Public Sub New(ClsVarSess As ClsVariablesSesion)
        InitializeComponent()
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    ''' <summary>
    ''' Nothing for conciliados applies no filter and adds "Todas las operaciones"; False adds
    ''' "Operaciones no conciliadas"; True adds no line. Both flags, and sucursal_id 0, are passed
    ''' unchanged to FillListFlujoFondos.
    ''' </summary>
    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, Optional ByVal sucursal_id As Integer = 0, Optional ByVal conciliados? As Boolean = Nothing, Optional ByVal Real? As Boolean = Nothing)
        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbCrLf

        If sucursal_id <> 0 Then
            ' If the id is not in the cached branch list, the branch line is simply left out.
            Dim sucu As sucursal = ClsEnumerados.Instancia.lst_Sucursal.Find(Function(x) x.id = sucursal_id)
            If sucu IsNot Nothing Then
                txtFechas.Value &= "Sucursal: " & sucu.nombre & vbCrLf
            End If
        End If

        If conciliados Is Nothing Then
            txtFechas.Value &= "Todas las operaciones"
        ElseIf Not conciliados Then
            txtFechas.Value &= "Operaciones no conciliadas"
        End If

        Dim fechaRep As Date = ClsMain.FechaHora

        txtImpresion.Value = "Impresión: " & fechaRep.ToShortDateString & " " & fechaRep.ToShortTimeString

        ' Runs before the data is bound, so conTotal always starts at False and the detail
        ' crosstab is shown.
        AdecuarParametros()

        Dim lstLibroDiario As New List(Of libro_diario)
        lstLibroDiario = libro_diario.FillListFlujoFondos(desde, hasta, sucursal_id, conciliados, Real)

        ' When there are no entries, neither crosstab gets a data source.
        If lstLibroDiario.Count > 0 Then
            Dim lstProceso = proceso.FillListByProcesoIds(lstLibroDiario.Select(Function(x) x.proceso_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            Dim lstProcesoCat = proceso_cat.FillListByIds(lstProceso.Select(Function(x) x.proceso_cat_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

            Dim lstProcesoCatPermitidos As New List(Of proceso_cat)
            ' The TRANSFERENCIA CAJA category is removed from lstProcesoCat. The inner joins below
            ' then drop every entry of that category from both the crosstab rows and lstAcumular.
            lstProcesoCatPermitidos.Add(ClsEnumerados.Instancia.lstProcesoCat.Find(Function(x) x.descripcion = "TRANSFERENCIA CAJA"))
            lstProcesoCat.RemoveAll(Function(x) lstProcesoCatPermitidos.Exists(Function(y) y.id = x.id))

            Dim lstChequeMov = cheque_movimiento.FillListByLibroDiarioIds(lstLibroDiario.Select(Function(x) x.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            Dim lstCheques As New List(Of cheque)
            ' Only own cheques (pertenece = "PROPIO") are kept. Movements of other cheques are
            ' then discarded, and each remaining movement gets its cheque attached.
            If lstChequeMov.Count > 0 Then lstCheques = cheque.FillListByIds(lstChequeMov.Select(Function(x) x.cheque_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            lstCheques.RemoveAll(Function(x) x.pertenece <> "PROPIO")


            lstChequeMov.RemoveAll(Function(x) Not (lstCheques.Exists(Function(y) y.id = x.cheque_id)))

            For Each chequeMov In lstChequeMov
                chequeMov.Cheque = lstCheques.Find(Function(x) x.id = chequeMov.cheque_id)
            Next

            Dim lstEntidades = entidad.FillListByEntidadIds(lstLibroDiario.Select(Function(x) x.entidad_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            Dim lstProveedor = proveedor.FillListByEntidadIDS(lstLibroDiario.Select(Function(x) x.entidad_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            Dim lstProvCat = proveedor_proveedor_categoria.FillListByProveedorIds(lstProveedor.Select(Function(x) x.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            Dim lstPagoProv = pago_prov.FillListByProcesoIds(lstLibroDiario.Select(Function(x) x.proceso_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

            ' Only supplier payments made by transfer are kept, so only they add a payment type to
            ' concepto.
            lstPagoProv.RemoveAll(Function(x) x.Forma_pago.tipo <> "TRANSFERENCIA")

            ' Uses the same joins as the data source below, so running balances cover exactly the
            ' entries the crosstab shows. Currency conversion for these entries happens later, in
            ' getAcumulado.
            lstAcumular = (From l In lstLibroDiario
                           Join p In lstProceso On l.proceso_id Equals p.id
                           Join pc In lstProcesoCat On p.proceso_cat_id Equals pc.id
                           Select l).ToList

            ct = ctbFlujoFondo
            ' Both crosstabs sit at the same position, and ItemDataBinding shows only one of them.
            Me.ctbFlujoFondoSaldo.Top = Me.ctbFlujoFondo.Top
            ' Each row takes the first matching cheque movement, supplier category (its vRaiz) and
            ' transfer payment; when none matches it gets a new empty object, which the id tests
            ' below treat as absent. Amounts whose moneda_id is not 1 go through Moneda.Cotizar.
            ' tipo is INGRESOS only when debe exceeds haber, so equal amounts count as EGRESOS.
            ' concepto joins the parts: a row with a cheque, a transfer payment, category
            ' descripcion PAGOS and supplier category SERVICIOS gives "CHEQUES TRANSFERENCIA PAGOS
            ' SERVICIOS".
            Me.ctbFlujoFondo.DataSource = (From l In lstLibroDiario
                                           Join p In lstProceso On l.proceso_id Equals p.id
                                           Join pc In lstProcesoCat On p.proceso_cat_id Equals pc.id
                                           Select l, p, pc,
                                               chequeMov = If(lstChequeMov.Exists(Function(x) x.libro_diario_id = l.id),
                                                              lstChequeMov.Find(Function(x) x.libro_diario_id = l.id), New cheque_movimiento),
                                               provCat = If(lstProvCat.Exists(Function(x) x.Proveedor.entidad_id = l.entidad_id),
                                                            lstProvCat.Find(Function(x) x.Proveedor.entidad_id = l.entidad_id).Proveedor_categoria.vRaiz, New proveedor_categoria),
                                               pagoProv = If(lstPagoProv.Exists(Function(x) x.proceso_id = l.proceso_id),
                                                             lstPagoProv.Find(Function(x) x.proceso_id = l.proceso_id), New pago_prov)).Select(
                                           Function(a) New With {.tipo = If(a.l.debe > a.l.haber, "INGRESOS", "EGRESOS"),
                                                                 a.l.id,
                                                                 a.l.vencimiento,
                                                                 a.l.cuenta_id,
                                                                 .debe = If(a.l.moneda_id = 1, a.l.debe, a.l.Moneda.Cotizar(a.l.debe)),
                                                                 .haber = If(a.l.moneda_id = 1, a.l.haber, a.l.Moneda.Cotizar(a.l.haber)),
                                                                 a.l.proceso_id,
                                                                 a.p.proceso_cat_id,
                                                                 .cheque = a.chequeMov.id > 0,
                                                                 .proveedor_categoria_id = a.provCat.id,
                                                                 a.pagoProv.forma_pago_id,
                                                                 a.l.comprobante,
                                                                 a.l.Cuenta_Descripcion,
                                                                 .concepto = If(a.chequeMov.id > 0, "CHEQUES ", "") & If(a.pagoProv.id <> 0, a.pagoProv.Forma_pago.tipo & " ", "") & a.pc.descripcion & If(a.provCat.id <> 0, " " & a.provCat.categoria, "")}).ToList
            ' The balance crosstab shares the same row list as the detail crosstab.
            Me.ctbFlujoFondoSaldo.DataSource = Me.ctbFlujoFondo.DataSource

        End If

    End Sub

    Shared ct As Crosstab 'es para chusmear los valores
    Shared gM As TableGroup
    Shared gD As TableGroup
    Shared gC As TableGroup

    ''' <summary>
    ''' Sums debe minus haber over lstAcumular, converting through Cotizar when moneda_id isn't 1.
    ''' Entries count in date-then-comprobante order: every earlier date, and on the same date only
    ''' comprobantes up to the given one. With (1/3, "A-2", debe 100) and (2/3, "A-1", haber 40), a
    ''' call for (2/3, "A-1") returns 60. Comprobante comparison is textual and case-insensitive
    ''' under Option Compare Text.
    ''' </summary>
    Public Shared Function getAcumulado(hastaInclusive As Date, comprobante As String, obj As Object) As Decimal
        Dim acumulados = (From l In lstAcumular
                          Where l.vencimiento < hastaInclusive Or (l.vencimiento = hastaInclusive And l.comprobante <= comprobante)
                          Order By l.vencimiento, l.comprobante)

        If acumulados.Count > 0 Then
            Return acumulados.Sum(Function(x) CDec(IIf(x.moneda_id = 1, x.debe - x.haber, x.Moneda.Cotizar(x.debe) - x.Moneda.Cotizar(x.haber))))
        Else
            Return 0
        End If


    End Function

    ''' <summary>
    ''' Exactly one crosstab is visible: the detail one when conTotal is False, the balance one when
    ''' it is True.
    ''' </summary>
    Private Sub rptFlujoFondos_ItemDataBinding(sender As Object, e As System.EventArgs) Handles Me.ItemDataBinding
        Me.ctbFlujoFondo.Visible = Not Me.Report.ReportParameters.Item("conTotal").Value
        Me.ctbFlujoFondoSaldo.Visible = Me.Report.ReportParameters.Item("conTotal").Value
    End Sub

    ''' <summary>
    ''' Builds the SI/NO choice list for conTotal, using Booleano.id as the value and valor as the
    ''' displayed text.
    ''' </summary>
    Private Sub AdecuarParametros()
        Dim lstBool As New List(Of Booleano)
        lstBool.Add(New Booleano(True, "SI"))
        lstBool.Add(New Booleano(False, "NO"))

        With Me.ReportParameters.Item("conTotal").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstBool
        End With

        Me.ReportParameters.Item("conTotal").Value = False

    End Sub

    ''' <summary>
    ''' Pairs a Boolean parameter value with its display label for the parameter's available values.
    ''' </summary>
    Private Class Booleano
        Public Property id As Boolean
        Public Property valor As String


        Public Sub New(i As Boolean, val As String)
            Me.id = i
            Me.valor = val
        End Sub


    End Class

End Class
