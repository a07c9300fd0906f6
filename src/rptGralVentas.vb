' Builds a general sales report. It reads the journal lines for sales, credit notes, debit notes
' and collections within the chosen dates, seller, reconciliation filter and branches, then
' matches them to invoices, invoice lines and receipts. Each journal line becomes a registro row
' that carries an imputation kind, a sale kind and a payment method, and these rows feed three
' crosstabs and the amount-to-collect box. CargarDatos must run first, because it stores the
' filters and has Inicializar build the account sets that every classification step reads; the
' ItemDataBinding handler then resets, loads and classifies the data in a fixed order. Option
' Compare Text makes every = comparison and Select Case on strings in this file case-insensitive,
' but String.Contains still compares ordinally.
Option Compare Text

Imports Telerik.Reporting
Imports modEntities
Imports modFunciones

Partial Class rptGralVentas
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Layout controls. ctbFacturacion, Crosstab2 and Crosstab3 get their data sources in the
    ''' ItemDataBinding handler. picLogoEmpresa, txtFechas, txtImpresion and txtACobrar are the only
    ''' ones whose values are set from this code.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents Crosstab2 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents ctbFacturacion As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents Crosstab3 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents ctbRecaudacion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents txtCosto As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents txtUtilidad As Telerik.Reporting.TextBox
    Friend WithEvents txtUtilPorc As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents txtBonificacion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox
    Friend WithEvents txtRecargo As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents txtACobrar As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox100 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox101 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Takes the session from whatever ClsVariablesSesion.Instancia already holds; CargarDatos and
    ''' the loaders read the branch, company, clock and connection from it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(clsVarSes As modEntities.ClsVariablesSesion)
        InitializeComponent()
        ' Sets the instance read through ClsVariablesSesion.Instancia, so the logo, branches,
        ' print time and database connection used later all come from clsVarSes.
        ClsVariablesSesion.Instancia = clsVarSes
    End Sub

    ''' <summary>
    ''' Id and display-text pair that serves as a data source for report parameter value lists.
    ''' </summary>
    Private Class Cadena
        Public Property id As String
        Public Property valor As String

        Public Sub New(id As String, valor As String)
            Me.id = id
            Me.valor = valor
        End Sub
    End Class

    ''' <summary>
    ''' Account sets filled by Inicializar and read by imputaLibroDiario, cargarRegistro and the
    ''' collections query. Inicializar only appends to them, and LimpiarTodo does not reset them.
    ''' </summary>
    Dim lstCtasCont As New List(Of cuenta)
    Dim lstCtasPagos As New List(Of cuenta)
    Dim lstCtasCtaCte As New List(Of cuenta)
    Dim lstCtasInteres As New List(Of cuenta)
    Dim lstCtasVtas As New List(Of cuenta)
    Dim lstCtasCostos As New List(Of cuenta)
    Dim lstCtasImpuestos As New List(Of cuenta)
    Dim lstCtasServicios As New List(Of cuenta)

    ''' <summary>
    ''' Account ids read from parameters. Each stays 0 when the parameter is not numeric or names no
    ''' known account. Journal lines on ctaBon or ctaRec are skipped in ProcesarVentas; their
    ''' amounts are rebuilt from invoice lines instead.
    ''' </summary>
    Dim ctaBon As Integer = 0
    Dim ctaRec As Integer = 0
    Dim ctaMadreVtaCredito As Integer = 0
    Dim ctaCompostura As Integer = 0

    ''' <summary>
    ''' Filters stored by CargarDatos. vendId 0 means no seller filter in Incluir. conciliados
    ''' Nothing means all operations, and a value restricts rows to lines with that conciliado flag.
    ''' </summary>
    Dim desde As DateTime
    Dim hasta As DateTime
    Dim vendId As Integer = 0
    Dim conciliados As Boolean?
    Dim lstProcIds As New List(Of Integer)

    ''' <summary>
    ''' Service named by the SERVICIO SENA parameter; its account backs the synthetic CONCEPTOS /
    ''' SEÑAS and ANTICIPO payment methods.
    ''' </summary>
    Dim servSenia As servicio

    ''' <summary>
    ''' Per-binding data, reset by LimpiarTodo. lstFacturas holds the invoices of the loaded
    ''' processes plus those voided by them. lstFacTodas adds the original invoices that credit
    ''' notes point to.
    ''' </summary>
    Dim lstLDVentas As New List(Of libro_diario)
    Dim lstFacturas As New List(Of factura)
    Dim lstFacTodas As New List(Of factura)

    Dim lstRegistro As New List(Of registro)
    ''' <summary>
    ''' Process ids of VENTA invoices that ClasificarFactura reports as VENTA CREDITO.
    ''' </summary>
    Dim lstVentasACredito As New List(Of Integer)
    Dim lstFacturasLineas As New List(Of factura_linea)
    Dim lstFacLinTodas As New List(Of factura_linea)
    ''' <summary>
    ''' Link rows from credit-note lines to the original invoice lines; FacturaOriginal joins
    ''' through them.
    ''' </summary>
    Dim lstCDlineas As New List(Of cred_deb)

    Dim lstLDCobranzas As New List(Of libro_diario)
    Dim lstRecibos As New List(Of recibo)

    ''' <summary>
    ''' Collection rows bound to Crosstab3. They are cloned invoice payments plus receipt journal
    ''' lines.
    ''' </summary>
    Dim lstRegistroRec As New List(Of registro)

    ''' <summary>
    ''' One report row per journal line, enriched with voucher data and a classification. Bonus and
    ''' surcharge rows are clones of a sale row.
    ''' </summary>
    Private Class registro
        Public Property libro_diario_id As Integer = 0
        Public Property cuenta_id As Integer = 0
        Public Property proceso_id As Integer = 0
        Public Property debe As Decimal = 0
        Public Property haber As Decimal = 0
        Public Property comprobante_id As Integer = 0
        ''' <summary>
        ''' The numeric default is converted implicitly, so a new row holds the string "0".
        ''' </summary>
        Public Property comprobante_nro As String = 0
        Public Property comprobante_fecha As DateTime = "1900-01-01 00:00:00"
        Public Property tipo_comprobante As String = ""
        Public Property registro_tipo As String = ""
        Public Property imputa As String = ""
        Public Property incluir As Boolean = False
        Public Property factura_original_id As Integer = 0
        Public Property forma_pago_id As Integer = 0
        ''' <summary>
        ''' Looks the method up on every read. When forma_pago_id matches nothing it returns a new
        ''' empty forma_pago, so callers such as ProcesarCobranzas read .tipo without a null check.
        ''' </summary>
        Public ReadOnly Property Forma_Pago() As forma_pago
            Get
                Dim fp = ClsEnumerados.Instancia.Formas_Pago.Find(Function(x) x.id = forma_pago_id)
                If fp IsNot Nothing Then Return fp
                Return New forma_pago
            End Get
        End Property
        Public ReadOnly Property forma_pago_nombre() As String
            Get
                Dim fp = ClsEnumerados.Instancia.Formas_Pago.Find(Function(x) x.id = forma_pago_id)
                If fp IsNot Nothing Then Return fp.nombre
                Return ""
            End Get
        End Property
        ''' <summary>
        ''' Debit-side amount. For example, debe 0 and haber 150 give -150, while v_ImporteAcreedor
        ''' gives 150.
        ''' </summary>
        Public ReadOnly Property v_Importe() As Decimal
            Get
                Return debe - haber
            End Get
        End Property
        Public ReadOnly Property v_ImporteAcreedor() As Decimal
            Get
                Return haber - debe
            End Get
        End Property
        ''' <summary>
        ''' Shares set by TotalesFormaPago only on the first row of each payment-method group; the
        ''' other rows keep 0, so summing a group yields the share.
        ''' </summary>
        Public Property v_TotalPagosTipo As Decimal
        Public Property v_TotalDetalleTipo As Decimal
        ''' <summary>
        ''' Sort key for the sale kinds. Types that carry the appended " CONCEPTO", such as "VENTA
        ''' CONTADO CONCEPTO", match no case and get 100.
        ''' </summary>
        Public ReadOnly Property v_Orden() As Integer
            Get
                Select Case registro_tipo.ToUpper
                    Case "VENTA CONTADO"
                        Return 10
                    Case "CONTADO"
                        Return 20
                    Case "VENTA CREDITO"
                        Return 30
                    Case "ENTREGA"
                        Return 40
                    Case "NOTA CREDITO"
                        Return 50
                    Case "NOTA DEBITO"
                        Return 60
                    Case Else
                        Return 100
                End Select
            End Get
        End Property

        Public Sub New()
            Return
        End Sub

        ''' <summary>
        ''' Copies the stored fields only; v_TotalPagosTipo and v_TotalDetalleTipo start at 0 on the
        ''' copy, and the computed properties follow the copied ids and amounts.
        ''' </summary>
        Public Function Clone() As registro
            Dim nr As New registro
            nr.libro_diario_id = Me.libro_diario_id
            nr.cuenta_id = Me.cuenta_id
            nr.proceso_id = Me.proceso_id
            nr.debe = Me.debe
            nr.haber = Me.haber
            nr.comprobante_id = Me.comprobante_id
            nr.comprobante_nro = Me.comprobante_nro
            nr.comprobante_fecha = Me.comprobante_fecha
            nr.tipo_comprobante = Me.tipo_comprobante
            nr.registro_tipo = Me.registro_tipo
            nr.imputa = Me.imputa
            nr.incluir = Me.incluir
            nr.factura_original_id = Me.factura_original_id
            nr.forma_pago_id = Me.forma_pago_id
            Return nr
        End Function
    End Class

    ''' <summary>
    ''' Must run before rendering. It stores the filters, defaults the branch to the session branch
    ''' and calls Inicializar, which adds entries to the shared Formas_Pago list when they are missing.
    ''' </summary>
    Sub CargarDatos(desde As Date, hasta As Date, Optional vendedor As usuario = Nothing, Optional conciliados As Boolean? = Nothing)
        'LOGO
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        ' Header text holds the date range, then an optional seller line and an operations note.
        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbNewLine
        If vendedor IsNot Nothing Then txtFechas.Value &= "Usuario: " & vendedor.AyN & vbNewLine
        ' When conciliados is Nothing, comparing it to True yields Nothing, which Select Case
        ' treats as no match, so it reaches Case Else and prints "Todas las Operaciones".
        Select Case conciliados
            Case True 'no agrego nada, restringe lecturas
            Case False
                txtFechas.Value &= vbNewLine & "Operaciones de Prueba"
            Case Else
                txtFechas.Value &= vbNewLine & "Todas las Operaciones"
        End Select
        Dim ahora = ClsVariablesSesion.Instancia.FechaHora
        txtImpresion.Value = "Impresión: " & ahora.ToShortDateString & " " & ahora.ToShortTimeString
        'SUCURSALES
        With Me.ReportParameters("parSucursales")
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "nombre"
            .AvailableValues.DataSource = ClsVariablesSesion.Instancia.Empresa.Sucursales
            .Value = (From s In ClsVariablesSesion.Instancia.Empresa.Sucursales
                        Where s.id = ClsVariablesSesion.Instancia.Sucursal.id
                        Select CObj(s.id)).ToArray
        End With
        ' Without a seller, vendId keeps its current value, which is 0 on a new report.
        If vendedor IsNot Nothing Then vendId = vendedor.id
        Me.desde = desde
        Me.hasta = hasta
        Me.conciliados = conciliados
        ' Builds the account sets and adds the synthetic payment methods that the binding step
        ' later classifies against.
        Inicializar()
    End Sub

    ''' <summary>
    ''' Fills parImputa with the two choices PRODUCTO and COMPOSTURA and selects both by default.
    ''' </summary>
    Private Sub CrearParametros()
        With ReportParameters("parImputa")
            Dim lstTipos As New List(Of Cadena)
            lstTipos.Add(New Cadena("PRODUCTO", "PRODUCTO"))
            lstTipos.Add(New Cadena("COMPOSTURA", "COMPOSTURA"))
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "valor"
            .AvailableValues.DataSource = lstTipos
            .Value = (From x In lstTipos Select x.id).ToList
        End With
    End Sub

    ''' <summary>
    ''' Resets only the per-binding data, so a second render does not duplicate rows. Account sets
    ''' and parameter ids from Inicializar are kept.
    ''' </summary>
    Private Sub LimpiarTodo()
        lstProcIds = New List(Of Integer)
        lstLDVentas = New List(Of libro_diario)
        lstFacturas = New List(Of factura)
        lstFacTodas = New List(Of factura)
        lstRegistro = New List(Of registro)
        lstVentasACredito = New List(Of Integer)
        lstFacturasLineas = New List(Of factura_linea)
        lstFacLinTodas = New List(Of factura_linea)
        lstCDlineas = New List(Of cred_deb)

        lstLDCobranzas = New List(Of libro_diario)
        lstRecibos = New List(Of recibo)

        lstRegistroRec = New List(Of registro)
    End Sub

    ''' <summary>
    ''' Order matters here. ProcesarVentas fills lstRegistro, and ProcesarCobranzas clones its
    ''' payment rows and reads its sale types, so it must come after.
    ''' </summary>
    Private Sub rptGralVentas_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        LimpiarTodo()
        ProcesarVentas()
        ' Invoice grid omits vouchers that had no product or compostura line, which carry the "
        ' CONCEPTO" suffix. Crosstab2 still gets every row, including those and the bonus and
        ' surcharge rows.
        ctbFacturacion.DataSource = lstRegistro.Where(Function(r) Not r.registro_tipo.Contains("CONCEPTO")).ToList

        ProcesarCobranzas()
        Crosstab3.DataSource = lstRegistroRec
        Crosstab2.DataSource = lstRegistro
    End Sub


    ''' <summary>
    ''' Each journal process is one voucher. Its lines are grouped, matched to the invoice, turned
    ''' into rows and then given payment-method shares.
    ''' </summary>
    Private Sub ProcesarVentas()
        ObtenerDatos()

        For Each procGrup In (From l In lstLDVentas
                              Group By proceso_id = l.proceso_id Into Group
                              Select Group).ToList
            ' Matches the invoice either by its own process or by the process that voided it
            ' (anulado), so voiding entries land on the voided invoice. Groups with no invoice
            ' produce no rows.
            Dim fac = lstFacturas.Find(Function(x) x.proceso_id = procGrup.First.proceso_id Or x.anulado = procGrup.First.proceso_id)
            If fac IsNot Nothing Then
                ' FindAll returns a new list, so the lines that AgregarImpuestosYBonif consumes
                ' from lstFL are removed only from this voucher's copy.
                Dim lstFL = lstFacturasLineas.FindAll(Function(x) x.factura_id = fac.id)

                Dim registro_tipo = ClasificarFactura(fac)
                Dim idFacOri As Integer = 0
                ' FacturaOriginal returns a blank factura when no link is found, so idFacOri stays
                ' at the default id of a new factura.
                If fac.tipo_factura = "NOTA DE CREDITO" Then idFacOri = FacturaOriginal(fac).id

                Dim lstR As New List(Of registro)
                ' Bonus and surcharge journal lines are skipped. Their amounts come back as
                ' separate rows built from invoice lines in AgregarImpuestosYBonif.
                For Each ld In procGrup.Where(Function(l) l.cuenta_id <> ctaBon And l.cuenta_id <> ctaRec).ToList
                    Dim r As New registro

                    ' Imputation is decided first because AgregarImpuestosYBonif uses it to pick
                    ' which kind of invoice line to consume.
                    r.imputa = imputaLibroDiario(ld, registro_tipo, fac.id)
                    r.registro_tipo = registro_tipo
                    r.incluir = Incluir(ld, fac)
                    r.factura_original_id = idFacOri

                    ' cargarRegistro runs first so that a bonus or surcharge row cloned from r in
                    ' AgregarImpuestosYBonif carries the voucher's data. AgregarImpuestosYBonif
                    ' changes ld.debe and ld.haber in place, so cargarRegistro runs again after it
                    ' to copy those amounts into r. It also removes the invoice line it used from
                    ' lstFL, so the next journal line of the same kind takes the next invoice line.
                    ' The pairing follows list order only.
                    cargarRegistro(ld, fac, r)
                    ' Only sale lines get taxes and bonuses folded in; payment, cost and other
                    ' lines keep their journal amounts.
                    If r.imputa = "PRODUCTO" Or r.imputa = "COMPOSTURA" Or r.imputa = "CONCEPTO" Then AgregarImpuestosYBonif(ld, lstFL, r)

                    cargarRegistro(ld, fac, r)

                    lstR.Add(r)
                Next
                ' A voucher with only concept or advance lines gets its type suffixed. For
                ' example, "VENTA CONTADO" becomes "VENTA CONTADO CONCEPTO". Bonus and surcharge
                ' rows already added directly to lstRegistro keep the unsuffixed type.
                If Not lstR.Exists(Function(x) x.imputa = "PRODUCTO" Or x.imputa = "COMPOSTURA") Then
                    For Each i In lstR
                        i.registro_tipo &= " CONCEPTO"
                    Next
                End If
                lstRegistro.AddRange(lstR)

            End If
            'registros de boni/reca/impuestos de Factura
        Next
        ' Runs once, after every voucher's rows exist, because the shares are fractions of the
        ' grand totals.
        TotalesFormaPago()
    End Sub

    ''' <summary>
    ''' Stores each payment method's fraction of all PAGO amounts and of all PRODUCTO amounts. For
    ''' example, PAGO rows summing 1000 with 250 paid by one method give 0.25 on that group's first
    ''' row. A zero total stores 0 instead of dividing.
    ''' </summary>
    Private Sub TotalesFormaPago()
        Dim DebeTotal = lstRegistro.FindAll(Function(x) x.imputa = "PAGO").Sum(Function(x) x.v_Importe)
        Dim DebeDetallesTotal = lstRegistro.FindAll(Function(x) x.imputa = "PRODUCTO").Sum(Function(x) x.v_ImporteAcreedor)
        ' Rows without a payment method (forma_pago_id 0) take no part in the grouping.
        For Each g In (From re In lstRegistro Where re.forma_pago_id <> 0
                       Group By forma_pago_id = re.forma_pago_id
                       Into Group).ToList
            Dim lstRFP As List(Of registro) = g.Group.ToList
            Dim DebePorTipoPago = lstRFP.FindAll(Function(x) x.imputa = "PAGO").Sum(Function(x) x.v_Importe)
            If DebeTotal <> 0 Then
                g.Group.First.v_TotalPagosTipo = DebePorTipoPago / DebeTotal
            Else
                g.Group.First.v_TotalPagosTipo = 0
            End If

            Dim DebeDetallePorTipoPago = lstRFP.FindAll(Function(x) x.imputa = "PRODUCTO").Sum(Function(x) x.v_ImporteAcreedor)
            If DebeDetallesTotal <> 0 Then
                g.Group.First.v_TotalDetalleTipo = DebeDetallePorTipoPago / DebeDetallesTotal
            Else
                g.Group.First.v_TotalDetalleTipo = 0
            End If
        Next
    End Sub

    ''' <summary>
    ''' Collections come from two sources: payments taken on the invoices themselves and receipt
    ''' journal lines. It ends by computing the amount still to collect.
    ''' </summary>
    Private Sub ProcesarCobranzas()
        ' Payments made with the ANTICIPO method are left out here and are counted separately in
        ' aCobrar below.
        For Each pago In lstRegistro.Where(Function(g) g.imputa = "PAGO" And g.Forma_Pago.tipo <> "ANTICIPO").ToList
            ' Works on a clone so the rows bound to Crosstab2 keep their original imputation and
            ' type.
            Dim ncr = pago.Clone
            ' Payments to current-account or interest accounts stay in the list but are marked NO
            ' IMPUTA, which also keeps them out of PAGO sums over lstRegistroRec.
            If lstCtasCtaCte.Exists(Function(y) y.id = ncr.cuenta_id) OrElse lstCtasInteres.Exists(Function(y) y.id = ncr.cuenta_id) Then
                ncr.imputa = "NO IMPUTA"
            End If
            ' A credit-note payment takes the type of its original invoice, first from a row in
            ' this run and otherwise by classifying the invoice from lstFacTodas, so it is grouped
            ' under the same sale kind.
            If ncr.registro_tipo.ToUpper.Contains("NOTA CREDITO") Then
                Dim facRegistro = lstRegistro.Find(Function(x) x.comprobante_id = ncr.factura_original_id)
                If facRegistro IsNot Nothing Then
                    ncr.registro_tipo = facRegistro.registro_tipo
                Else
                    Dim facNC = lstFacTodas.Find(Function(x) x.id = ncr.factura_original_id)
                    If facNC IsNot Nothing Then
                        ncr.registro_tipo = ClasificarFactura(facNC)
                    End If
                End If
            End If
            ' Collapses the types to grid columns. For example, "VENTA CONTADO CONCEPTO" becomes
            ' "CONTADO" and "VENTA CREDITO" becomes "ENTREGA". An unresolved "NOTA CREDITO" also
            ' contains CREDITO and becomes "ENTREGA". "NOTA DEBITO" is unchanged.
            If ncr.registro_tipo.Contains("CONTADO") Then
                ncr.registro_tipo = "CONTADO"
            ElseIf ncr.registro_tipo.Contains("CREDITO") Then
                ncr.registro_tipo = "ENTREGA"
            End If
            lstRegistroRec.Add(ncr)
        Next

        For Each procGrup In (From l In lstLDCobranzas
                              Group By proceso_id = l.proceso_id
                              Into Group
                              Select Group).ToList
            ' Collection processes with no matching receipt produce no rows.
            Dim rci = lstRecibos.Find(Function(x) x.proceso_id = procGrup.First.proceso_id)
            If rci IsNot Nothing Then
                Dim descrip = "COBRANZA"
                For Each ld In procGrup
                    Dim r As New registro

                    ' No invoice id is passed, so a service-account line finds no invoice line and
                    ' is classified by its account alone.
                    r.imputa = imputaLibroDiario(ld, descrip)
                    r.registro_tipo = descrip
                    r.incluir = True
                    ' A temporary factura carries the receipt's number, date and id so that
                    ' cargarRegistro can fill the voucher fields unchanged.
                    Dim fact As New factura
                    fact.nro_factura = rci.nro_recibo
                    fact.tipo_factura = "RECIBO"
                    fact.fecha = rci.fechahora
                    fact.id = rci.id

                    cargarRegistro(ld, fact, r)

                    lstRegistroRec.Add(r)
                Next
            End If
        Next

        ' Amount to collect equals current-account payments plus ANTICIPO-method payments minus
        ' receipt PAGO rows. For example, 500 + 100 − 200 gives 400.
        Dim lstPagoAnticipo = lstRegistro.FindAll(Function(x) x.imputa = "PAGO" AndAlso lstCtasCtaCte.Exists(Function(y) y.id = x.cuenta_id)).ToList
        Dim lstAnticiposEfectivos = lstRegistro.FindAll(Function(x) x.Forma_Pago.tipo = "ANTICIPO").ToList
        Dim sumImporteAnticipos = lstRegistroRec.FindAll(Function(x) x.registro_tipo = "COBRANZA" And x.imputa = "PAGO").ToList
        Dim aCobrar = lstPagoAnticipo.Sum(Function(x) x.v_Importe) + lstAnticiposEfectivos.Sum(Function(x) x.v_Importe) - sumImporteAnticipos.Sum(Function(x) x.v_Importe)
        ' Formatted as currency with two decimals in the current culture.
        txtACobrar.Value = String.Format("{0:C2}", aCobrar, 2)
    End Sub

    ''' <summary>
    ''' Builds the account sets from customer payment methods, each with all its descendant
    ''' accounts. It then appends synthetic payment methods to the shared ClsEnumerados Formas_Pago
    ''' list when no entry with the same name and account is there yet, with ids above the current
    ''' maximum. If the maximum is 12, they get 13 CONCEPTOS/SEÑAS,
    ''' 14 ANTICIPO and 15 ADICIONAL.
    ''' </summary>
    Private Sub Inicializar()
        'obtener un Id para cada Forma_Pago com solo existe CUENTA_ID, los items de los Cred_Deb
        'Seña pagada con Cuenta, Bonificacion, Recargo, Seña Acumulada, 
        'CTAS-CLIENTES
        For Each f In ClsEnumerados.Instancia.Formas_Pago.Where(Function(fpa) fpa.aplicable.ToUpper.Contains("CLIENTE")).ToList
            Dim lst = cuenta.getHijosRecursive(f.Cuenta)
            lst.Add(f.Cuenta)
            ' CTA CTE and VALE trees are left out of lstCtasCont, which is the filter for the
            ' collections query.
            If f.tipo <> "CTA CTE" And f.tipo <> "VALE" Then lstCtasCont.AddRange(lst)
            If f.tipo = "CTA CTE" Then
                lstCtasCtaCte.AddRange(lst)
                ' Interest accounts are those whose id is the ingreso of some account in a
                ' current-account tree.
                lstCtasInteres.AddRange((From c In lst Join ct In ClsEnumerados.Instancia.Cuentas
                                         On c.ingreso Equals ct.id
                                         Select ct).ToList)
            End If
            lstCtasPagos.AddRange(lst)


        Next

        'OBTENER VARIAS CUENTAS PARA EL ARMADO DE REGISTROS Y FILTROS DE LB

        'VENTAS:
        'CUENTAS DE VENTA DE PRODUCTOS - INGRESO POR VENTA
        Dim _parAux As String
        ' Only the descendants of the configured account are taken; unlike the cost set below, the
        ' parent itself is not added.
        lstCtasVtas = cuenta.getHijosRecursive(ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = parametro.GetValor("CUENTA INGRESOS VENTAS MERCADERIA", True)))

        _parAux = modEntities.parametro.GetValor("CUENTA BONIFICACION VENTA", False)
        ' A non-numeric parameter becomes "0" through assignment, so the lookup searches for
        ' account id 0.
        If Not IsNumeric(_parAux) Then _parAux = 0
        ' The local ctaBon shadows the field; the id is copied into Me.ctaBon only when the
        ' account exists.
        Dim ctaBon = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = _parAux)
        If ctaBon IsNot Nothing Then
            Me.ctaBon = ctaBon.id
        End If

        _parAux = modEntities.parametro.GetValor("CUENTA RECARGO VENTA", False)
        If Not IsNumeric(_parAux) Then _parAux = 0
        Dim ctaRC = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = _parAux)
        If ctaRC IsNot Nothing Then
            Me.ctaRec = ctaRC.id
        End If

        _parAux = modEntities.parametro.GetValor("CUENTA MADRE VENTA A CREDITO", False)
        If Not IsNumeric(_parAux) Then _parAux = 0
        Dim ctaMVC = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = _parAux)
        If ctaMVC IsNot Nothing Then
            Me.ctaMadreVtaCredito = ctaMVC.id
        End If

        'Impuestos
        lstCtasImpuestos = (From i In ClsEnumerados.Instancia.lst_impuesto Where i.tipo = "DEBITO" Select i.Cuenta).ToList

        'Costos
        Dim ctaComp = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = parametro.GetValor("CUENTA COSTO MERCADERIA", True))
        lstCtasCostos.Add(ctaComp)
        lstCtasCostos.AddRange(cuenta.getHijosRecursive(ctaComp))

        'Composturas de Ordenes
        _parAux = parametro.GetValor("Cuenta de Servicios", False)  'debe ser la Madre Servicios
        If Not IsNumeric(_parAux) Then _parAux = 0
        Dim ctaServ = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = _parAux)
        If ctaServ IsNot Nothing Then
            ' Compostura revenue is the ingreso account of the configured service account, and
            ' that account's acobrar account is counted among the costs.
            Me.ctaCompostura = ctaServ.ingreso
            Dim ctaComposturas = ClsEnumerados.Instancia.Cuentas.Find(Function(x) x.id = ctaServ.acobrar)
            If ctaComposturas IsNot Nothing Then lstCtasCostos.Add(ctaComposturas)
        End If

        'CUENTAS Servicios
        lstCtasServicios = (From x In ClsEnumerados.Instancia.lstServicio Select x.Cuenta).ToList


        'INGRESO POR SEÑAS
        Dim fpSen As New forma_pago
        _parAux = modEntities.parametro.GetValor("SERVICIO SENA", False)
        ' An empty parameter yields a blank servicio, whose cuenta_id and Cuenta then key the
        ' synthetic methods.
        servSenia = If(_parAux = "", New servicio, ClsEnumerados.Instancia.lstServicio.Find(Function(x) x.id = _parAux))
        fpSen.nombre = "CONCEPTOS / SEÑAS"
        fpSen.cuenta_id = servSenia.cuenta_id
        ' New id is one above the current maximum id in the list.
        fpSen.id = ClsEnumerados.Instancia.Formas_Pago.Select(Function(x) x.id).Max + 1
        AgregarFormaPago(fpSen)
        lstCtasPagos.Add(servSenia.Cuenta)

        'ANTICIPO EFECTIVO
        fpSen.nombre = "ANTICIPO"
        ' The same fpSen object is reused. AgregarFormaPago stores a clone, so later edits leave
        ' entries already added unchanged. Ids still advance when an entry is skipped as a
        ' duplicate.
        fpSen.id += 1
        AgregarFormaPago(fpSen)
        lstCtasPagos.Add(servSenia.Cuenta)

        'PAGOS ADICIONALES: TARJETA, CHEQUE, EMISION EFECTIVO
        If lstCtasInteres.Count > 0 Then
            fpSen.nombre = "ADICIONAL"
            fpSen.id += 1
            fpSen.cuenta_id = lstCtasInteres.First.id
            AgregarFormaPago(fpSen)
            lstCtasPagos.Add(lstCtasInteres.First)
        End If

    End Sub

    ''' <summary>
    ''' Duplicates are judged by name and account, not by id. A repeated CargarDatos therefore adds
    ''' nothing new, even though it computes fresh ids.
    ''' </summary>
    Private Sub AgregarFormaPago(fp As forma_pago)
        If Not ClsEnumerados.Instancia.Formas_Pago.Exists(Function(x) x.nombre = fp.nombre AndAlso x.cuenta_id = fp.cuenta_id) Then
            ClsEnumerados.Instancia.Formas_Pago.Add(fp.Clone)
        End If
    End Sub

    ''' <summary>
    ''' Order is required: invoices are loaded from the sales process ids, the missing invoice
    ''' journal lines from those invoices, and the receipts from the collection processes.
    ''' </summary>
    Private Sub ObtenerDatos()
        obtenerContabilidadVentas()
        obtenerFacturas()
        agregarContabilidadFacturas()
        obtenerContabilidadCobranzas()
        obtenerRecibos()
    End Sub

    Private Sub obtenerContabilidadVentas()
        Dim sucs = (From s In CType(ReportParameters("parSucursales").Value, Object()) Select CType(s, Integer)).ToList
        lstLDVentas = libro_diario.FillListByVentas(desde, hasta, "", vendId, Nothing, "'VENTA','NOTA DE CREDITO','NOTA DE DEBITO'", conciliados, False, sucs)
        ' Only lines with moneda_id 1 are kept, and this happens before process ids are collected.
        lstLDVentas.RemoveAll(Function(x) x.moneda_id <> 1)
        Me.lstProcIds = (From x In lstLDVentas Select x.proceso_id).Distinct.ToList
    End Sub

    Private Sub obtenerFacturas()
        lstFacturas = factura.FillListByProcesoIds(Me.lstProcIds, ClsVariablesSesion.Instancia.getConn)
        Dim lstFacturasAnuladas = factura.FillListByProcesoAnuladoIds(Me.lstProcIds, ClsVariablesSesion.Instancia.getConn)
        ' Voided invoices are merged in by id, so an invoice already present is not added twice.
        For Each f In lstFacturasAnuladas
            If Not lstFacturas.Exists(Function(x) x.id = f.id) Then
                lstFacturas.Add(f)
            End If
        Next

        lstFacturasLineas = factura_linea.FillListByFacturaIDS((From x In lstFacturas Select x.id).ToList, ClsVariablesSesion.Instancia.getConn)
        ' Credit-note lines are selected so that their links to the original invoice lines can be
        ' loaded.
        Dim lst As List(Of factura_linea) = (From fl In lstFacturasLineas Join f In lstFacturas On fl.factura_id Equals f.id
                                             Where f.tipo_factura = "NOTA DE CREDITO"
                                             Select fl).ToList

        lstCDlineas = cred_deb.FillListByCredDebLineaIDS((From x In lst Select x.id).ToList, ClsVariablesSesion.Instancia.getConn)

        Dim lstfltotales = (From cd In lstCDlineas Select cd.factura_linea_id).Distinct.ToList
        Dim lstFLOriginales = factura_linea.FillListByFacturaLineaIDS(lstfltotales, ClsVariablesSesion.Instancia.getConn).Distinct.ToList

        ' All lines and all invoices include the originals, so FacturaOriginal can join across
        ' periods.
        lstFacLinTodas.Clear()
        lstFacLinTodas.AddRange(lstFacturasLineas)
        lstFacLinTodas.AddRange(lstFLOriginales)

        lstFacTodas.Clear()
        lstFacTodas.AddRange(lstFacturas)
        lstFacTodas.AddRange(factura.FillListByIds((From x In lstFLOriginales Select x.factura_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn).Distinct.ToList)

        ' A process counts as a credit sale when a VENTA invoice on it, directly or by voiding,
        ' has a journal line whose account's parent is the credit-sale mother account and whose
        ' debe minus haber is positive. For example, debe 300 on such an account qualifies.
        Me.lstVentasACredito = (From ld In lstLDVentas From f In lstFacturas
                                Where (ld.proceso_id = f.proceso_id OrElse (f.anulado <> 0 AndAlso ld.proceso_id = f.anulado)) AndAlso f.tipo_factura = "VENTA" AndAlso ld.Cuenta.madre_id = ctaMadreVtaCredito AndAlso ld.v_Importe > 0
                                Select ld.proceso_id).Distinct.ToList
    End Sub

    ''' <summary>
    ''' Invoices reached through a voiding process may have no journal lines loaded for their own
    ''' process; those lines are fetched by process id. Incluir then judges them by invoice date.
    ''' </summary>
    Private Sub agregarContabilidadFacturas()
        Dim facsSinLib = lstFacturas.Where(Function(f)
                                               Dim facAux = f
                                               Return Not lstLDVentas.Exists(Function(x) x.proceso_id = facAux.proceso_id)
                                           End Function).Select(Function(f) f.proceso_id).ToList
        lstLDVentas.AddRange(libro_diario.FillListByProcesoIds(facsSinLib, ClsVariablesSesion.Instancia.getConn))
    End Sub

    Private Sub obtenerContabilidadCobranzas()
        ' Collection lines are limited to the payment accounts in lstCtasCont, passed as a comma
        ' list of ids.
        Dim cadCtasCont = modFunciones.FuncUtiles.ListaToString((From x In lstCtasCont Select x.id).ToList)
        Dim sucs = (From s In CType(ReportParameters("parSucursales").Value, Object()) Select CType(s, Integer)).ToList
        lstLDCobranzas = libro_diario.FillListByCobranzas(desde, hasta, cadCtasCont, vendId, conciliados, False, sucs)
    End Sub

    Private Sub obtenerRecibos()
        lstRecibos = recibo.FillListByProcesoIds((From x In lstLDCobranzas Select x.proceso_id).ToList, ClsVariablesSesion.Instancia.getConn)
    End Sub

    ''' <summary>
    ''' Copies amounts and voucher fields. When the account is a payment account, it also sets the
    ''' payment method. When none matches, forma_pago_id keeps its earlier value, so the second call
    ''' in ProcesarVentas does not clear it.
    ''' </summary>
    Private Sub cargarRegistro(ld As libro_diario, f As factura, ByRef r As registro)
        r.libro_diario_id = ld.id
        r.proceso_id = ld.proceso_id
        r.cuenta_id = ld.cuenta_id
        r.debe = ld.debe
        r.haber = ld.haber
        r.comprobante_id = f.id
        r.comprobante_nro = f.nro_factura
        r.comprobante_fecha = f.fecha
        r.tipo_comprobante = f.tipo_factura
        If lstCtasPagos.Exists(Function(x) x.id = ld.cuenta_id) Then
            If lstCtasInteres.Exists(Function(x) x.id = ld.cuenta_id) Then
                ' An interest account maps to the first method whose account, or that account's
                ' parent, is any interest account.
                Dim fp = ClsEnumerados.Instancia.Formas_Pago.Find(Function(x) lstCtasInteres.Exists(Function(y) y.id = x.cuenta_id Or y.id = x.Cuenta.madre_id))
                If fp IsNot Nothing Then
                    r.forma_pago_id = fp.id
                    Return
                End If
            Else
                ' Otherwise the method matches on the line's account or on its parent account.
                Dim fp = ClsEnumerados.Instancia.Formas_Pago.Find(Function(x) x.cuenta_id = ld.cuenta_id Or x.cuenta_id = ld.Cuenta.madre_id)
                If fp IsNot Nothing Then r.forma_pago_id = fp.id
            End If
        End If
    End Sub

    ''' <summary>
    ''' Consumes the first remaining invoice line of the kind matching r.imputa. It adds that line's
    ''' IVA and suntuario amounts to the nonzero journal side and subtracts the bonus. For example,
    ''' haber 100 with IVA 21 and bonus 10 becomes 111.
    ''' </summary>
    Private Sub AgregarImpuestosYBonif(ByRef ld As libro_diario, ByRef lstFL As List(Of factura_linea), ByRef r As registro)
        Dim fl As factura_linea
        If r.imputa = "PRODUCTO" Then
            fl = lstFL.Find(Function(x) x.producto_stk_id <> 0)
        ElseIf r.imputa = "CONCEPTO" Or r.imputa = "ANTICIPO" Then
            fl = lstFL.Find(Function(x) x.servicio_id <> 0 And x.orden_id = 0)
        ElseIf r.imputa = "COMPOSTURA" Then
            fl = lstFL.Find(Function(x) x.orden_id <> 0 And x.servicio_id = 0)
        End If
        If fl IsNot Nothing Then
            Dim boni = fl.bonificacion
            ' On credit notes the bonus sign is flipped before it is applied and before it is
            ' copied to the extra row.
            If r.registro_tipo = "NOTA CREDITO" Then
                boni *= -1
            End If
            If ld.debe <> 0 Then ld.debe += (Math.Abs(fl.v_montoIvaPeso) + Math.Abs(fl.v_montoSuntuarioPeso)) - boni
            If ld.haber <> 0 Then ld.haber += (Math.Abs(fl.v_montoIvaPeso) + Math.Abs(fl.v_montoSuntuarioPeso)) - boni
            If fl.bonificacion <> 0 Then
                Dim rr = r.Clone
                ' And binds tighter than Or. A bonus with the same sign as the price is a
                ' BONIFICACION, and an opposite sign is a RECARGO. A zero bonus never gets here.
                If fl.precio >= 0 And fl.bonificacion >= 0 Or fl.precio < 0 And fl.bonificacion < 0 Then
                    rr.imputa = "BONIFICACION" : rr.cuenta_id = ctaBon
                    If ld.debe <> 0 Then rr.debe = boni
                    If ld.haber <> 0 Then rr.haber = boni
                ElseIf fl.precio >= 0 And fl.bonificacion <= 0 Or fl.precio < 0 And fl.bonificacion > 0 Then
                    rr.imputa = "RECARGO" : rr.cuenta_id = ctaRec
                    If ld.debe <> 0 Then rr.debe = boni
                    If ld.haber <> 0 Then rr.haber = boni
                End If
                ' The extra row is added straight to lstRegistro, not to the voucher's list, so it
                ' never gets the " CONCEPTO" suffix.
                lstRegistro.Add(rr)
            End If
            ' Removing the used line makes the next journal line of the same kind pair with the
            ' next invoice line.
            lstFL.Remove(fl)
        End If
    End Sub

    ''' <summary>
    ''' Maps the invoice type to a row type. A VENTA is split by lstVentasACredito, so
    ''' obtenerFacturas must have run first. Unknown types return "", which v_Orden sorts as 100.
    ''' </summary>
    Private Function ClasificarFactura(f As factura) As String
        Select Case f.tipo_factura
            Case "NOTA DE CREDITO"
                Return "NOTA CREDITO"
            Case "NOTA DE DEBITO"
                Return "NOTA DEBITO"
            Case "VENTA"
                If lstVentasACredito.Contains(f.proceso_id) Then
                    Return "VENTA CREDITO"
                Else
                    Return "VENTA CONTADO"
                End If
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Service accounts are checked first, against the same service's line on this invoice. A
    ''' negative price on a normal voucher, or a positive price on a credit note, marks an advance.
    ''' For example, price −50 on a VENTA gives ANTICIPO.
    ''' </summary>
    Private Function imputaLibroDiario(ld As libro_diario, registro_tipo As String, Optional facturaId As Integer = 0) As String
        If ClsEnumerados.Instancia.lstServicio.Exists(Function(x) x.cuenta_id = ld.cuenta_id) Then
            Dim fl = lstFacturasLineas.Find(Function(x) x.Servicio.cuenta_id = ld.cuenta_id And x.factura_id = facturaId)
            If fl IsNot Nothing Then
                If (fl.precio < 0 And registro_tipo <> "NOTA CREDITO") Or (fl.precio > 0 And registro_tipo = "NOTA CREDITO") Then
                    Return "ANTICIPO"
                Else
                    Return "CONCEPTO"
                End If
            End If
        End If
        ' Earlier tests win. An account present in both the payment and sales sets is reported as
        ' PAGO.
        If lstCtasPagos.Exists(Function(x) x.id = ld.cuenta_id) Then
            Return "PAGO"
        ElseIf lstCtasVtas.Exists(Function(x) x.id = ld.cuenta_id) Then
            Return "PRODUCTO"
        ElseIf ctaBon = ld.cuenta_id Then
            Return "BONIFICACION"
        ElseIf ctaRec = ld.cuenta_id Then
            Return "RECARGO"
        ElseIf lstCtasCostos.Exists(Function(x) x.id = ld.cuenta_id) Then
            Return "COSTO"
        ElseIf lstCtasInteres.Exists(Function(x) x.id = ld.cuenta_id) Then
            Return "ADICIONAL"
        ElseIf ctaCompostura = ld.cuenta_id Then
            Return "COMPOSTURA"
        Else
            Return "NO IMPUTA"
        End If
    End Function

    ''' <summary>
    ''' A row is included only when the reconciliation filter matches, the invoice date (not the
    ''' journal date) is within desde and hasta, and the invoice user matches the seller filter.
    ''' </summary>
    Private Function Incluir(ld As libro_diario, f As factura) As Boolean
        Dim res As Boolean? = If(conciliados.HasValue, ld.conciliado = conciliados, True)
        res = If(f.fecha.Date >= desde.Date And f.fecha.Date <= hasta.Date, res, False)
        res = If(vendId = 0 OrElse f.usuario_id = vendId, res, False)
        Return res
    End Function

    ''' <summary>
    ''' Follows credit-note line to link row to original line to original invoice, and returns the
    ''' first match. With no match it returns a blank factura.
    ''' </summary>
    Private Function FacturaOriginal(NotaCredito As factura) As factura
        'busco la factura original del credito
        Dim lciFacOri = From cd In lstCDlineas Join ncl In lstFacLinTodas On cd.cred_deb_linea_id Equals ncl.id
                        Join fl In lstFacLinTodas On cd.factura_linea_id Equals fl.id
                        Join f In lstFacTodas On fl.factura_id Equals f.id
                        Where ncl.factura_id = NotaCredito.id
                        Select f
        If lciFacOri.Count > 0 Then Return lciFacOri.First
        Return New factura

    End Function

    ''' <summary>
    ''' Joins account ids with commas and drops the trailing comma. For example, ids 3 and 7 give
    ''' "3,7", and an empty list gives "".
    ''' </summary>
    Private Function StringFromLista(lstCta As List(Of cuenta)) As String
        Dim cadena As String = ""
        For Each cta In lstCta
            cadena &= cta.id & ","
        Next
        If cadena.Length > 0 Then cadena = cadena.Remove(cadena.Length - 1)
        Return cadena
    End Function

End Class
