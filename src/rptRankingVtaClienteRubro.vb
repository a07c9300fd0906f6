' Builds a landscape Telerik report that ranks clients, or sellers, by their sales, with the
' figures split into columns by product rubro and its parent rubros. CargarDatosClientes or
' CargarDatosVendedores sets the mode and calls CargarDatos. CargarDatos loads and filters
' invoices, lines, products, clients and journal entries, turns each surviving invoice line into a
' clsVentas row in the shared list, builds the crosstab's groups and cells in code, and binds it.
' At binding, the ItemDataBinding handler points the shared list at this report's rows, writes the
' filter text and applies the chosen row sort. The percentage cells call the Shared total
' functions from their expressions, so those functions must see the rows of the report being
' rendered. Option Compare Text makes the = and Select Case string comparisons here, such as tipo
' against RUBRO, case-insensitive.
Option Compare Text

Imports modEntities
Imports modEntities.ClsMain
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modFunciones

Partial Public Class rptRankingVtaClienteRubro
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Kinds of line returned by clsVentas.tipo. CONCEPTO and SERVICIO also appear as non-numeric
    ''' ids in Valores, where they select every line of that kind.
    ''' </summary>
    Private Const constServicio As String = "SERVICIO"
    Private Const constRubro As String = "RUBRO"
    Private Const constConcepto As String = "CONCEPTO"

    ''' <summary>
    ''' Values of the parOrdenarPor parameter, matched in the ItemDataBinding handler. Any other
    ''' value sorts rows by importe.
    ''' </summary>
    Public Const ORDENAR_POR_IMPORTE As String = "IMPORTE"
    Public Const ORDENAR_POR_CANTIDAD As String = "CANTIDAD"
    Public Const ORDENAR_POR_UTILIDAD As String = "UTILIDAD"
    Public Const ORDENAR_POR_AYN As String = "APELLIDO Y NOMBRE"

    ''' <summary>
    ''' Shared so that the Shared total functions called from report expressions can read it. Each
    ''' CargarDatos call replaces the list, and each rendering points it back at the rows of the
    ''' report being rendered.
    ''' </summary>
    Private Shared lstClsVentas As List(Of clsVentas)
    ''' <summary>
    ''' Gets its text only at binding: strFiltros plus the chosen sort.
    ''' </summary>
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Built by CargarDatos with one line for each active filter. The handler appends the sort line
    ''' when it renders.
    ''' </summary>
    Private strFiltros As String = ""
    ''' <summary>
    ''' Kept in a field so the binding handler can replace its sortings with the user's choice.
    ''' </summary>
    Private grpFila As TableGroup

    ''' <summary>
    ''' Heights in cm: a title row for each header level, the figure subtitle row, and data rows.
    ''' </summary>
    Private Const ALTO_TIT = 0.6
    Private Const ALTO_SUBT = 0.4
    Private Const ALTO_DATO = 0.4

    ''' <summary>
    ''' Widths in cm of the figure columns: importe, quantities, percentages.
    ''' </summary>
    Private Const ANCHO_IMP As Double = 1.7
    Private Const ANCHO_CANT As Double = 0.9
    Private Const ANCHO_PORC As Double = 1.4
    Private Const ANCHO_EXP As Double = 0.5

    ''' <summary>
    ''' ANCHO_LARGO is the width of the row-name header and of the TOTAL footer header.
    ''' </summary>
    Private Const ANCHO_CORTO As Double = 1.9
    Private Const ANCHO_LARGO As Double = 2.8

    ''' <summary>
    ''' Keys read by crearTxt to choose the format string and the alignment of a cell.
    ''' </summary>
    Private Const FORM_STRING_LEFT = "FORM_STRING_LEFT"
    Private Const FORM_STRING_CENTER = "FORM_STRING_CENTER"
    Private Const FORM_INTEGER As String = "FORM_INTEGER"
    Private Const FORM_DECIMAL As String = "FORM_DECIMAL"
    Private Const FORM_PERCENTAGE As String = "FORM_PERCENTAGE"
    ''' <summary>
    ''' Created and filled by CrearCrostab rather than by InitializeComponent, so it exists only
    ''' after CargarDatos has run.
    ''' </summary>
    Friend WithEvents ctbVentas As Telerik.Reporting.Crosstab

    ''' <summary>
    ''' This report's mode. Each row takes it when it is built, and fila_id and vFilaApeyNom read
    ''' the row's own.
    ''' </summary>
    Private agruparCliente As Boolean = True

    Private Sub InitializeComponent()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.txtTitulo = New Telerik.Reporting.TextBox()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.txtFechas = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0.5001002550125122R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(5.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.txtTitulo, Me.txtImpresion, Me.txtFechas})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.Style.Visible = True
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.032076530158519745R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.6000001430511475R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        '
        'txtTitulo
        '
        Me.txtTitulo.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.0322771072387695R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(15.267824172973633R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.4020917415618896R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitulo.Style.Font.Bold = True
        Me.txtTitulo.Style.Font.Italic = True
        Me.txtTitulo.Style.Font.Name = "Courier New"
        Me.txtTitulo.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(15.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitulo.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitulo.Value = "Ranking de Clientes"
        '
        'txtImpresion
        '
        Me.txtImpresion.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtImpresion.Format = "{0:g}"
        Me.txtImpresion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(21.30030059814453R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.1996989250183105R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImpresion.Style.Font.Bold = True
        Me.txtImpresion.Style.Font.Italic = True
        Me.txtImpresion.Style.Font.Name = "Courier New"
        Me.txtImpresion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpresion.Value = ""
        '
        'txtFechas
        '
        Me.txtFechas.Format = ""
        Me.txtFechas.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.0322771072387695R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.402391791343689R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFechas.Name = "txtFechas"
        Me.txtFechas.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(17.467721939086914R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.597508430480957R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFechas.Style.Font.Bold = True
        Me.txtFechas.Style.Font.Italic = True
        Me.txtFechas.Style.Font.Name = "Courier New"
        Me.txtFechas.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFechas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFechas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechas.Value = ""
        Me.PageSettings.ColumnCount = 1
        Me.PageSettings.ColumnSpacing = New Telerik.Reporting.Drawing.Unit(0.05000000074505806R, Telerik.Reporting.Drawing.UnitType.Cm)
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(4.097808361053467R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.KeepTogether = False
        Me.detail.Name = "detail"
        '
        'rptRankingVtaClienteRubro
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(27.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.Name = "rptRankingVtaClienteRubro"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Sets up only the header, detail and footer. The crosstab, parameters and data come from
    ''' CargarDatosClientes or CargarDatosVendedores, one of which must be called before rendering.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Client mode. This is the only entry that forwards a seller filter.
    ''' </summary>
    Public Sub CargarDatosClientes(Desde As DateTime, Hasta As DateTime, Conciliado As Boolean?,
                                   Sucursal As sucursal, Valores As List(Of FuncUtiles.datoCadena),
                                   Optional Vendedor As usuario = Nothing, Optional lstCat As List(Of cliente_categoria) = Nothing, Optional importeDesde As Decimal = 0, Optional importeHasta As Decimal = 0)
        ' Must be set before CargarDatos, which takes the title and name from it and gives it to
        ' each row, whose fila_id then keys it by client.
        agruparCliente = True
        CargarDatos(Desde, Hasta, Conciliado, Sucursal, Valores, Vendedor, lstCat, importeDesde, importeHasta)
    End Sub

    ''' <summary>
    ''' Seller mode. It passes no seller, so vendedorId stays 0 and invoices of every seller are
    ''' loaded, one row per seller.
    ''' </summary>
    Public Sub CargarDatosVendedores(Desde As DateTime, Hasta As DateTime, Conciliado As Boolean?,
                                     Sucursal As sucursal, Valores As List(Of FuncUtiles.datoCadena),
                                     Optional lstCat As List(Of cliente_categoria) = Nothing, Optional importeDesde As Decimal = 0, Optional importeHasta As Decimal = 0)
        agruparCliente = False
        CargarDatos(Desde, Hasta, Conciliado, Sucursal, Valores, Nothing, lstCat, importeDesde, importeHasta)
    End Sub

    ''' <summary>
    ''' Runs the whole load in this order: header texts and filter summary, the two sort parameters,
    ''' the data queries and filters, the clsVentas rows, then the crosstab layout and binding. The
    ''' layout is built after the rows because the header depth comes from the deepest rubro found.
    ''' </summary>
    Private Sub CargarDatos(Desde As DateTime, Hasta As DateTime, Conciliado As Boolean?,
                            Sucursal As sucursal, Valores As List(Of FuncUtiles.datoCadena),
                            Optional Vendedor As usuario = Nothing, Optional lstCat As List(Of cliente_categoria) = Nothing, Optional importeDesde As Decimal = 0, Optional importeHasta As Decimal = 0)

        If agruparCliente Then
            Me.Name = "RankingClientesPorRubro"
            Me.txtTitulo.Value = "Ranking de Clientes"
        Else
            Me.Name = "RankingVendedoresPorRubro"
            Me.txtTitulo.Value = "Ranking de Vendedores"
        End If

        ' The logo comes from the session's branch, not from the Sucursal argument.
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Me.txtImpresion.Value = "Impresión: " & FechaHora.ToShortDateString & " " & FechaHora.ToShortTimeString

        ' A branch with id above 0 prints its v_EmpresaSucursal; otherwise the text reads "Todas
        ' las sucursales". The date range always follows on the next line.
        strFiltros = IIf(Sucursal IsNot Nothing AndAlso Sucursal.id > 0, Sucursal.v_EmpresaSucursal, "Todas las sucursales") &
                      vbNewLine & "Desde: " & Desde.ToShortDateString & " Hasta: " & Hasta.ToShortDateString

        ' Nothing maps to AMBOS, True to SI and False to NO, and the result is passed to the
        ' invoice query. Only the AMBOS and NO cases add a line to the filter text.
        Dim conciliadoText As String
        If Not Conciliado.HasValue Then
            conciliadoText = "AMBOS"
            strFiltros &= vbNewLine & "Todas las operaciones"
        ElseIf Conciliado Then
            conciliadoText = "SI"
        Else
            conciliadoText = "NO"
            strFiltros &= vbNewLine & "Operaciones No conciliadas"
        End If

        ' 0 when no seller is given; this id is what the invoice query receives.
        Dim vendedorId As Integer
        If Vendedor Is Nothing Then vendedorId = 0 Else vendedorId = Vendedor.entidad_id

        If Vendedor IsNot Nothing AndAlso Vendedor.entidad_id > 0 Then
            strFiltros &= vbNewLine & "Vendedor: " & Vendedor.ApeyNom
        End If

        ' A bound of 0 means no bound. For example, importeDesde 100 and importeHasta 0 print
        ' "100.00 <= Importe" (digits by culture). The same bounds later filter each line by its
        ' absolute subtotal.
        If importeDesde <> 0 Or importeHasta <> 0 Then
            strFiltros &= vbNewLine & IIf(importeDesde <> 0, String.Format("{0:N2}", importeDesde) & " <= ", "") & "Importe" & IIf(importeHasta <> 0, " <= " & String.Format("{0:N2}", importeHasta), "")
        End If

        If lstCat IsNot Nothing AndAlso lstCat.Count > 0 Then
            strFiltros &= vbNewLine & "Categorías: " & String.Join(", ", lstCat.Select(Function(x) x.vNombreCompleto))
        End If

        ' Collects the ids of the selected rubros and all their descendants. The line filter that
        ' follows the product load keeps lines whose rubro is in this list.
        Dim lstRubrosAOmitir As New List(Of Integer)

        Dim lstTodosRubroSeleccionados As New List(Of String)
        ' A numeric id names a rubro. Any other id, such as SERVICIO or CONCEPTO, is printed as it
        ' stands and only matched by the line filter.
        For Each rub As FuncUtiles.datoCadena In Valores
            If IsNumeric(rub.id) Then
                Dim r As rubro = ClsEnumerados.Instancia.lst_Rubro.Find(Function(x) x.id = CDbl(rub.id))
                lstTodosRubroSeleccionados.Add(r.descripcion)

                ' The recursive children are added so that choosing a parent rubro also keeps
                ' lines whose product sits in any sub-rubro under it.
                lstRubrosAOmitir.Add(r.id)
                lstRubrosAOmitir.AddRange(r.lstHijosRecursivo(r).Select(Function(x) x.id))
            Else
                lstTodosRubroSeleccionados.Add(rub.id)
            End If
        Next
        If lstTodosRubroSeleccionados.Count > 0 Then
            strFiltros &= vbNewLine & String.Join(", ", lstTodosRubroSeleccionados)
        End If

        ' Id and display text are the same string, so the parameter value is directly one of the
        ' ORDENAR_POR constants.
        Dim lstOrdenarPor As New List(Of FuncUtiles.datoCadena)
        lstOrdenarPor.Add(New FuncUtiles.datoCadena(ORDENAR_POR_IMPORTE, ORDENAR_POR_IMPORTE))
        lstOrdenarPor.Add(New FuncUtiles.datoCadena(ORDENAR_POR_CANTIDAD, ORDENAR_POR_CANTIDAD))
        lstOrdenarPor.Add(New FuncUtiles.datoCadena(ORDENAR_POR_UTILIDAD, ORDENAR_POR_UTILIDAD))
        lstOrdenarPor.Add(New FuncUtiles.datoCadena(ORDENAR_POR_AYN, ORDENAR_POR_AYN))

        ' Defaults to the first option, IMPORTE. The value is read back from the processing report
        ' at binding, not here.
        Dim parOrdenarPor As New ReportParameter()
        parOrdenarPor.Name = "parOrdenarPor"
        parOrdenarPor.Text = "Ordenar por"
        parOrdenarPor.MultiValue = False
        parOrdenarPor.AutoRefresh = False
        parOrdenarPor.Visible = True
        parOrdenarPor.Type = ReportParameterType.String
        With parOrdenarPor.AvailableValues
            .ValueMember = "id"
            .DisplayMember = "valor"
            .DataSource = lstOrdenarPor
        End With
        If lstOrdenarPor.Count > 0 Then
            parOrdenarPor.Value = lstOrdenarPor.First.id
        End If
        Me.ReportParameters.Add(parOrdenarPor)

        ' 0 is ascending and 1 descending. The default is the last entry, 1, and the value is
        ' handed unchanged to the row Sorting at binding.
        Dim lstSentido As New List(Of FuncUtiles.datoEntero)
        lstSentido.Add(New FuncUtiles.datoEntero(0, "Ascendente"))
        lstSentido.Add(New FuncUtiles.datoEntero(1, "Descendente"))

        Dim parSentido As New ReportParameter()
        parSentido.Name = "parSentido"
        parSentido.Text = "Sentido"
        parSentido.MultiValue = False
        parSentido.AutoRefresh = False
        parSentido.Visible = True
        parSentido.Type = ReportParameterType.Integer
        With parSentido.AvailableValues
            .ValueMember = "id"
            .DisplayMember = "valor"
            .DataSource = lstSentido
        End With
        If lstSentido.Count > 0 Then
            parSentido.Value = lstSentido.Last.id
        End If
        Me.ReportParameters.Add(parSentido)

        Dim lstFacturas As New List(Of factura)
        Dim lstFacturasLineas As New List(Of factura_linea)
        Dim lstClientes As New List(Of cliente)
        Dim lstLibroDiario As New List(Of libro_diario)
        Dim lstProcesos As New List(Of proceso)
        Dim lstProductos As New List(Of producto)

        ' Invoices for the date range, branch, seller and conciliado filter. The boolean
        ' Sucursal.id = 0 is passed along with the id itself.
        lstFacturas = factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, "", Desde, Hasta, 0, (Sucursal.id = 0), "", vendedorId, conciliadoText, True, Sucursal.id, 0, Nothing)
        Dim lstClientesIds = lstFacturas.Select(Function(x) x.entidad_id).Distinct.ToList

        ' The join keeps only client-category links whose category was selected. For example, if
        ' clients 5 and 7 have invoices and only 7 is in a chosen category, the invoices of 5 are
        ' dropped, along with those of any client with no category link.
        If lstCat IsNot Nothing AndAlso lstCat.Count > 0 Then
            Dim lstCliCat As List(Of cliente_cliente_cat) = cliente_cliente_cat.FillListByClienteIds(lstClientesIds, ClsVariablesSesion.Instancia.getConn)
            lstCliCat = (From cat In lstCliCat
                          Join catSel In lstCat
                           On cat.cliente_categoria_id Equals catSel.id
                          Select cat).ToList

            lstClientesIds = lstCliCat.Select(Function(x) x.entidad_id).Distinct.ToList

            lstFacturas = lstFacturas.FindAll(Function(x) lstClientesIds.Contains(x.entidad_id)).ToList
        End If


        ' Product ids come both from stock items (through their producto_id) and from lines that
        ' reference a product directly. They are merged and deduplicated so the products load in
        ' one call.
        lstFacturasLineas = factura_linea.FillListByFacturaIDS(lstFacturas.Select(Function(f) f.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
        Dim lstProdStkIds = lstFacturasLineas.Select(Function(l) l.producto_stk_id).Distinct.ToList
        Dim lstProductoStk = producto_stk.FillListByIds(lstProdStkIds, ClsVariablesSesion.Instancia.getConn)
        Dim lstProductoIds = lstProductoStk.Select(Function(x) x.producto_id).ToList
        lstProductoIds.AddRange(lstFacturasLineas.Select(Function(l) l.producto_id).Distinct.ToList)
        Dim lstIds = lstProductoIds.Distinct.ToList
        lstProductos = producto.FillListByIds(lstIds, ClsVariablesSesion.Instancia.getConn)

        ' Producto is attached before the rubro filter that follows, which reaches it through
        ' getRubro for lines with a producto_id.
        For Each lin In lstFacturasLineas
            lin.Producto = lstProductos.Find(Function(x) x.id = lin.producto_id)
        Next

        'acá yá está filtrado las facturas x cliente
        lstFacturasLineas = lstFacturasLineas.Where(Function(l) lstRubrosAOmitir.Contains(getRubro(l).id) Or (Valores.Exists(Function(x) x.id = constConcepto) And l.servicio_id > 0) Or (Valores.Exists(Function(x) x.id = constServicio) And l.orden_id > 0)).ToList

        ' Compares absolute subtotals so credit-note lines are judged by size. For example,
        ' importeDesde 100 keeps a line of -150 and drops one of 80.
        lstFacturasLineas = lstFacturasLineas.Where(Function(l) importeDesde = 0 OrElse Math.Abs(l.v_Subtotal) >= importeDesde).ToList
        lstFacturasLineas = lstFacturasLineas.Where(Function(l) importeHasta = 0 OrElse Math.Abs(l.v_Subtotal) <= importeHasta).ToList

        ' Invoices are cut back to those that still have a line, and only their clients are
        ' loaded, so the rows and names match the filtered lines.
        lstFacturas = lstFacturas.Where(Function(f) lstFacturasLineas.Select(Function(x) x.factura_id).Contains(f.id)).ToList
        lstClientes = cliente.FillListByClienteIds(lstFacturas.Select(Function(f) f.entidad_id).Distinct.ToList(), ClsVariablesSesion.Instancia.getConn)

        ' The anulado values above 0 are added to the process ids, so their journal entries are
        ' loaded as well.
        Dim lstProcesosIds = lstFacturas.Select(Function(f) f.proceso_id).Distinct.ToList
        lstProcesosIds.AddRange(lstFacturas.Where(Function(f) f.anulado > 0).Select(Function(f) f.anulado).Distinct.ToList)

        lstLibroDiario = libro_diario.FillListByProcesoIds(lstProcesosIds, ClsVariablesSesion.Instancia.getConn)
        ' Only entries with moneda_id 1 are kept for the cost figures.
        lstLibroDiario = lstLibroDiario.Where(Function(x) x.moneda_id = 1).ToList

        Dim nivelMax = 0

        ' A fresh list replaces any earlier one, and the crosstab is bound to this instance.
        lstClsVentas = New List(Of clsVentas)

        ' One element per invoice line with its invoice and client. A line whose invoice's client
        ' was not loaded produces no row.
        For Each r In (From fac In lstFacturas
                       Join faclin In lstFacturasLineas
                       On fac.id Equals faclin.factura_id
                       Join cli In lstClientes
                       On fac.entidad_id Equals cli.entidad_id
                       Select fac, faclin, cli).ToList

            Dim _regventa As New clsVentas
            With _regventa
                .Cliente = r.cli
                .Usuario = r.fac.Usuario
                .FacturaLinea = r.faclin
                ' Each row keeps the mode, so its fila_id and vFilaApeyNom stay keyed the same way
                ' however many reports exist.
                .agruparCliente = agruparCliente


                ' Journal entries of this invoice's process tied to this particular line. vCosto
                ' sums them.
                .lstLDFcLinea = lstLibroDiario.FindAll(Function(x) x.proceso_id = r.fac.proceso_id And x.vAdiFacturaLineaID = r.faclin.id)
                .Rubro = getRubro(r.faclin)
                .Servicio = r.faclin.Servicio
                ' Depth is the number of parents plus one, so a rubro with two parents needs three
                ' header levels. Lines with rubro id 0, such as services and concepts, do not
                ' raise it.
                If .Rubro.id > 0 Then
                    Dim nivel = .Rubro.RubrosPadres.Count + 1
                    If nivel > nivelMax Then nivelMax = nivel
                End If
            End With
            lstClsVentas.Add(_regventa)
        Next

        ' A depth of 0 (no rubro lines) is raised to 1 inside CrearCrostab.
        CrearCrostab(nivelMax)
        ' Writes the layout dump only for superusers. Other users get no output.
        SerializarCrosstab()
        Dim cantColGroups = ctbVentas.ColumnGroups.Count
        ctbVentas.DataSource = lstClsVentas

        If ctbVentas.ColumnGroups.Count > 1 Then
            Me.PageSettings.Landscape = True
        End If

    End Sub

    ''' <summary>
    ''' Prefers the product's rubro, then the stock item's rubro. Any other line, or Nothing, gets a
    ''' New rubro, whose id the depth count in CargarDatos treats as no rubro.
    ''' </summary>
    Private Function getRubro(Linea As factura_linea) As rubro
        If Linea IsNot Nothing Then
            If Linea.producto_id > 0 Then
                Return Linea.Producto.Rubro
            ElseIf Linea.producto_stk_id > 0 Then
                Return Linea.Producto_stk.Rubro
            End If
        End If
        Return New rubro
    End Function

    ''' <summary>
    ''' Builds ctbVentas in the detail: a row a client (or seller) under grpFila and the totals row; the columns
    ''' grouped by rubro: the rubro itself with its five figures inside its parent (level 1), that inside the next
    ''' parent up to the root, a TOTAL beside each parent level, then the TOTAL GENERAL.
    ''' </summary>
    Private Sub CrearCrostab(niveles As Integer)
        ' Forces at least one level, so the leaf group and the TOTAL GENERAL block are still built
        ' when no rubro lines exist.
        niveles = Math.Max(niveles, 1)
        ' Created on each call and added to the detail section.
        ctbVentas = New Crosstab With {.Name = "ctbVentas"}
        detail.Items.Add(ctbVentas)
        ' Row 0 repeats once for each client or seller under grpFila. Row 1 sits under grpPie and
        ' holds the totals over all rows.
        ctbVentas.Body.Rows.Add(New TableBodyRow(Unit.Cm(ALTO_DATO)))
        ctbVentas.Body.Rows.Add(New TableBodyRow(Unit.Cm(ALTO_DATO)))
        ' The row header spans every column-header level plus the subtitle. For example, with
        ' niveles 2 its height is 0.6*2+0.4 = 1.6 cm.
        grpFila = New TableGroup With {.Name = "grpFila", .ReportItem = crearTxtAfuera("txtFila", "=vFilaApeyNom", niveles, ANCHO_LARGO)}
        ' Grouping by fila_id gives one crosstab row per client in client mode and one per seller
        ' in seller mode.
        grpFila.Groupings.Add(New Grouping("=fila_id"))
        ctbVentas.RowGroups.Add(grpFila)
        ' grpPie has no grouping, so it is a single static row whose sums cover every row.
        ctbVentas.RowGroups.Add(New TableGroup With {.Name = "grpPie", .ReportItem = crearTxt("txtPie", "TOTAL", 0, ANCHO_LARGO, ALTO_DATO, True)})

        ' The leaf groups by GrupoId: the rubro id for RUBRO lines and the tipo string otherwise,
        ' so all CONCEPTO lines share one column.
        Dim arbol As New TableGroup With {.Name = "tgRubro", .ReportItem = crearTxtPadre("txtRubro", "=vGrupo", 0)}
        arbol.Groupings.Add(New Grouping("=GrupoId"))
        ' Each entry is title, cell expression and format. The percentages divide by the row's
        ' total from TotalImporteFila or TotalCantidadFila and show 0 when that total is 0. For
        ' example, a rubro sum of 250 in a row totaling 1000 shows 25.00%.
        Dim cifras = {({"$", "=sum(vImporte)", FORM_DECIMAL}), ({"%$", "=Iif(TotalImporteFila(fila_id)=0, 0, SUM(vImporte)/TotalImporteFila(fila_id))", FORM_PERCENTAGE}),
                      ({"#", "=sum(cantidad)", FORM_INTEGER}), ({"%#", "=Iif(TotalCantidadFila(fila_id)=0, 0, SUM(cantidad)/TotalCantidadFila(fila_id))", FORM_PERCENTAGE}),
                      ({"#NC", "=sum(vCantidadNC)", FORM_INTEGER})}
        ' For each figure this adds a titled child group, one body column, and a row-0 cell. With
        ' niveles 1 the five cells land in columns 0 to 4.
        For i = 0 To cifras.Length - 1
            Dim txtVal = crearTxt("txtValRubro" & i, cifras(i)(1), 0, ANCHO_IMP, ALTO_DATO, False, cifras(i)(2))
            arbol.ChildGroups.Add(New TableGroup With {.Name = "tgCifra" & i, .ReportItem = crearTxt("txtTitRubro" & i, cifras(i)(0), 0, ANCHO_IMP, ALTO_SUBT, True, FORM_STRING_CENTER)})
            ctbVentas.Body.Columns.Add(New TableBodyColumn(Unit.Cm(ANCHO_IMP)))
            ctbVentas.Body.SetCellContent(0, niveles - 1 + i, txtVal)
            ctbVentas.Items.Add(txtVal)
        Next
        ' Each pass wraps the current tree in a parent group keyed by GrupoPadreId at that level
        ' and puts a TOTAL block beside it. For niveles 3 the result is leaf, inside tgPadre_1,
        ' inside tgPadre_2.
        For nivel = 1 To niveles - 1
            Dim padre As New TableGroup With {.Name = "tgPadre_" & nivel, .ReportItem = crearTxtPadre("txtPadre", "=vGrupoPadre(tipo, Rubro, " & nivel & ")", nivel)}
            padre.Groupings.Add(New Grouping("=GrupoPadreId(tipo, Rubro, " & nivel & ")"))
            AgregarTotales(nivel, niveles, padre, arbol)
            arbol = padre
        Next
        ' The outermost tree is added first, and AgregarTotales with no parent then appends the
        ' TOTAL GENERAL block after it as a sibling.
        ctbVentas.ColumnGroups.Add(arbol)
        AgregarTotales(0, niveles, Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Builds one block of five total columns ($, %$, #, %#, #NC) under tg3, each with a title
    ''' group and a leaf group. With a parent, it adds the earlier subtree and then tg3 as that
    ''' parent's children, so the totals sit to the right. With no parent, it wraps tg3 in a TOTAL
    ''' GENERAL group at the top level. The arguments are not reassigned.
    ''' </summary>
    Private Sub AgregarTotales(nivel As Integer, niveles As Integer, ByRef tg2grupo001 As TableGroup, ByRef padreDelArbolAnterior As TableGroup)

        Dim txtTitTotPadrei As TextBox
        Dim tg3 As New TableGroup
        Dim tg4 As New TableGroup
        Dim tg5 As New TableGroup
        Dim tg6 As New TableGroup
        Dim tg7 As New TableGroup
        Dim tg8 As New TableGroup

        ' The child order fixes the column order, so it must match the order in which the body
        ' columns and cells are added below.
        tg3.ChildGroups.Add(tg4)
        tg3.ChildGroups.Add(tg5)
        tg3.ChildGroups.Add(tg6)
        tg3.ChildGroups.Add(tg7)
        tg3.ChildGroups.Add(tg8)

        tg3.Name = "tg3grupo0011_" & nivel

        ' The TOTAL title is ALTO_TIT*nivel high, for example 0.6 cm at level 1, so it lines up
        ' with the parent headers nested inside.
        If padreDelArbolAnterior IsNot Nothing AndAlso tg2grupo001 IsNot Nothing Then
            txtTitTotPadrei = crearTxtTotal("txtTitTotPadrei", "TOTAL", IIf(nivel = 0, niveles, nivel))
            tg3.ReportItem = txtTitTotPadrei

            tg2grupo001.ChildGroups.Add(padreDelArbolAnterior)
            tg2grupo001.ChildGroups.Add(tg3)
        Else
            ' conSubTit True leaves out the subtitle height. For example, with niveles 2 the title
            ' is 0.6*2 = 1.2 cm high.
            txtTitTotPadrei = crearTxtAfuera("txtTitTotPadrei", "TOTAL GENERAL", niveles, 6.3, True, True, FORM_STRING_CENTER)
            Dim tg0 As New TableGroup
            tg0.ChildGroups.Add(tg3)
            tg0.Name = "tg0grupo1"
            tg0.ReportItem = txtTitTotPadrei

            ctbVentas.ColumnGroups.Add(tg0)
        End If

        ' Each figure adds its body column before its cells are set, so the column count grows
        ' with each block.
        ctbVentas.Body.Columns.Add(New TableBodyColumn(Unit.Cm(ANCHO_IMP)))

        Dim txtTit1TotPadrei As TextBox = crearTxt("txtTit1TotPadrei", "$", nivel, ANCHO_IMP, 0.4, True, FORM_STRING_CENTER)
        Dim tg9 As New TableGroup
        tg9.Name = "tg5grupo001100_" & nivel

        tg4.ChildGroups.Add(tg9)
        tg4.Name = "tg4grupo00110_" & nivel
        tg4.ReportItem = txtTit1TotPadrei

        Dim txtVal1TotPadrei As TextBox = crearTxt("txtVal1TotPadrei", "=sum(vImporte)", nivel, ANCHO_IMP, 0.4, False, FORM_DECIMAL)

        ' Level blocks start at 5*nivel+niveles-1. The TOTAL GENERAL block starts at
        ' 5*niveles+niveles-1, which is column 5 when niveles is 1, right after the leaf's 0 to 4.
        If nivel > 0 Then
            ctbVentas.Body.SetCellContent(0, (5 * nivel) + niveles - 1, txtVal1TotPadrei)
        Else
            ctbVentas.Body.SetCellContent(0, 0 + (5 * niveles) + (niveles - 1), txtVal1TotPadrei)
        End If

        ' The same sum as the data cell, but bold and in the footer row, where it covers every
        ' client or seller.
        Dim txtPie1TotPadrei As TextBox = crearTxt("txtPie1TotPadrei", "=sum(vImporte)", nivel, ANCHO_IMP, 0.4, True, FORM_DECIMAL)

        If nivel > 0 Then
            ctbVentas.Body.SetCellContent(1, (5 * nivel) + niveles - 1, txtPie1TotPadrei)
        Else
            ctbVentas.Body.SetCellContent(1, 0 + (5 * niveles) + (niveles - 1), txtPie1TotPadrei)
        End If

        ctbVentas.Body.Columns.Add(New TableBodyColumn(Unit.Cm(ANCHO_PORC)))

        Dim txtTit2TotPadrei As TextBox = crearTxt("txtTit2TotPadrei", "%$", nivel, ANCHO_PORC, 0.4, True, FORM_STRING_CENTER)
        Dim tg10 As New TableGroup
        tg10.Name = "tg5grupo001110_" & nivel

        tg5.ChildGroups.Add(tg10)
        tg5.Name = "tg4grupo00111_" & nivel
        tg5.ReportItem = txtTit2TotPadrei

        ' Share of this row's total importe that falls in the group's columns.
        Dim txtVal2TotPadrei As TextBox = crearTxt("txtVal2TotPadrei", "=Iif(TotalImporteFila(fila_id)=0, 0, SUM(vImporte)/TotalImporteFila(fila_id))", nivel, ANCHO_PORC, 0.4, False, FORM_PERCENTAGE)

        If nivel > 0 Then
            ctbVentas.Body.SetCellContent(0, 1 + (5 * nivel) + niveles - 1, txtVal2TotPadrei)
        Else
            ' In the grand block the row-0 cell divides by TotalImporteFila(0), the sum over all
            ' rows. For example, a client with 300 of an overall 1200 shows 25.00%.
            txtVal2TotPadrei.Value = "=Iif(TotalImporteFila(0)=0, 0, SUM(vImporte)/TotalImporteFila(0))"
            ctbVentas.Body.SetCellContent(0, 1 + (5 * niveles) + (niveles - 1), txtVal2TotPadrei)
        End If

        ' Footer percentages divide by the overall total, so the TOTAL GENERAL footer shows 100%
        ' whenever that total is not 0.
        Dim txtPie2TotPadrei As TextBox = crearTxt("txtPie2TotPadrei", "=Iif(TotalImporteFila(0)=0, 0, SUM(vImporte)/TotalImporteFila(0))", nivel, ANCHO_PORC, 0.4, True, FORM_PERCENTAGE)

        If nivel > 0 Then
            ctbVentas.Body.SetCellContent(1, 1 + (5 * nivel) + niveles - 1, txtPie2TotPadrei)
        Else
            ctbVentas.Body.SetCellContent(1, 1 + (5 * niveles) + (niveles - 1), txtPie2TotPadrei)
        End If

        ctbVentas.Body.Columns.Add(New TableBodyColumn(Unit.Cm(ANCHO_CANT)))

        Dim txtTit3TotPadrei As TextBox = crearTxt("txtTit3TotPadrei", "#", nivel, ANCHO_CANT, 0.4, True, FORM_STRING_CENTER)
        Dim tg11 As New TableGroup
        tg11.Name = "tg5grupo001120_" & nivel

        tg6.ChildGroups.Add(tg11)
        tg6.Name = "tg4grupo00112_" & nivel
        tg6.ReportItem = txtTit3TotPadrei

        ' Credit-note lines add 0 here, because clsVentas.cantidad returns 0 for them; their units
        ' appear under #NC instead.
        Dim txtVal3TotPadrei As TextBox = crearTxt("txtVal3TotPadrei", "=sum(cantidad)", nivel, ANCHO_CANT, 0.4, False, FORM_INTEGER)

        If nivel > 0 Then
            ctbVentas.Body.SetCellContent(0, 2 + (5 * nivel) + niveles - 1, txtVal3TotPadrei)
        Else
            ctbVentas.Body.SetCellContent(0, 2 + (5 * niveles) + (niveles - 1), txtVal3TotPadrei)
        End If

        Dim txtPie3TotPadrei As TextBox = crearTxt("txtPie3TotPadrei", "=sum(cantidad)", nivel, ANCHO_CANT, 0.4, True, FORM_INTEGER)

        If nivel > 0 Then
            ctbVentas.Body.SetCellContent(1, 2 + (5 * nivel) + niveles - 1, txtPie3TotPadrei)
        Else
            ctbVentas.Body.SetCellContent(1, 2 + (5 * niveles) + (niveles - 1), txtPie3TotPadrei)
        End If

        ctbVentas.Body.Columns.Add(New TableBodyColumn(Unit.Cm(ANCHO_PORC)))

        Dim txtTit4TotPadrei As TextBox = crearTxt("txtTit4TotPadrei", "%#", nivel, ANCHO_PORC, 0.4, True, FORM_STRING_CENTER)
        Dim tg12 As New TableGroup
        tg12.Name = "tg5grupo001130_" & nivel

        tg7.ChildGroups.Add(tg12)
        tg7.Name = "tg4grupo00113_" & nivel
        tg7.ReportItem = txtTit4TotPadrei

        Dim txtVal4TotPadrei As TextBox = crearTxt("txtVal4TotPadrei", "=Iif(TotalCantidadFila(fila_id)=0, 0, SUM(cantidad)/TotalCantidadFila(fila_id))", nivel, ANCHO_PORC, 0.4, False, FORM_PERCENTAGE)

        If nivel > 0 Then
            ctbVentas.Body.SetCellContent(0, 3 + (5 * nivel) + niveles - 1, txtVal4TotPadrei)
        Else
            ' As with importe, the grand quantity share is taken against all rows rather than the
            ' row's own total.
            txtVal4TotPadrei.Value = "=Iif(TotalCantidadFila(0)=0, 0, SUM(cantidad)/TotalCantidadFila(0))"
            ctbVentas.Body.SetCellContent(0, 3 + (5 * niveles) + (niveles - 1), txtVal4TotPadrei)
        End If

        Dim txtPie4TotPadrei As TextBox = crearTxt("txtPie4TotPadrei", "=Iif(TotalCantidadFila(0)=0, 0, SUM(cantidad)/TotalCantidadFila(0))", nivel, ANCHO_PORC, 0.4, True, FORM_PERCENTAGE)

        If nivel > 0 Then
            ctbVentas.Body.SetCellContent(1, 3 + (5 * nivel) + niveles - 1, txtPie4TotPadrei)
        Else
            ctbVentas.Body.SetCellContent(1, 3 + (5 * niveles) + (niveles - 1), txtPie4TotPadrei)
        End If

        ctbVentas.Body.Columns.Add(New TableBodyColumn(Unit.Cm(ANCHO_CANT)))

        Dim txtTit5TotPadrei As TextBox = crearTxt("txtTit5TotPadrei", "#NC", nivel, ANCHO_CANT, 0.4, True, FORM_STRING_CENTER)
        Dim tg13 As New TableGroup
        tg13.Name = "tg5grupo001140_" & nivel

        tg8.ChildGroups.Add(tg13)
        tg8.Name = "tg4grupo00114_" & nivel
        tg8.ReportItem = txtTit5TotPadrei

        ' Counts only credit-note units, through vCantidadNC.
        Dim txtVal5TotPadrei As TextBox = crearTxt("txtVal5TotPadrei", "=sum(vCantidadNC)", nivel, ANCHO_CANT, 0.4, False, FORM_INTEGER)

        If nivel > 0 Then
            ctbVentas.Body.SetCellContent(0, 4 + (5 * nivel) + niveles - 1, txtVal5TotPadrei)
        Else
            ctbVentas.Body.SetCellContent(0, 4 + (5 * niveles) + (niveles - 1), txtVal5TotPadrei)
        End If

        Dim txtPie5TotPadrei As TextBox = crearTxt("txtPie5TotPadrei", "=sum(vCantidadNC)", nivel, ANCHO_CANT, 0.4, True, FORM_INTEGER)

        If nivel > 0 Then
            ctbVentas.Body.SetCellContent(1, 4 + (5 * nivel) + niveles - 1, txtPie5TotPadrei)
        Else
            ctbVentas.Body.SetCellContent(1, 4 + (5 * niveles) + (niveles - 1), txtPie5TotPadrei)
        End If

        ' The body cells must also be registered in ctbVentas.Items to be part of the crosstab.
        ' The header text boxes are registered here too, so the layout dump lists them.
        ctbVentas.Items.AddRange(New ReportItemBase() {txtVal1TotPadrei, txtPie1TotPadrei, txtVal2TotPadrei, txtPie2TotPadrei, txtVal3TotPadrei, txtPie3TotPadrei, txtVal4TotPadrei, txtPie4TotPadrei, txtVal5TotPadrei, txtPie5TotPadrei, txtTitTotPadrei, txtTit1TotPadrei, txtTit2TotPadrei, txtTit3TotPadrei, txtTit4TotPadrei, txtTit5TotPadrei})

    End Sub
    ''' <summary>
    ''' For superusers, this appends (the True argument) the name, width and height of each TextBox
    ''' registered in ctbVentas.Items to crosstab.txt on the desktop. The file grows with every
    ''' load.
    ''' </summary>
    Private Sub SerializarCrosstab()
        If ClsVariablesSesion.Instancia.Usuario.superusuario Then

            Dim str As String = ""
            Dim separaNewLine As String = vbNewLine
            Dim lstTextos = From i As ReportItemBase In ctbVentas.Items
                            Where i.GetType Is GetType(TextBox)
                            Let it = CType(i, TextBox)
                            Select it.Name & " ancho:" & it.Width.Value & " alto: " & it.Height.Value

            str = String.Join(separaNewLine, lstTextos)

            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.Desktop & "\crosstab.txt", str, True)


        End If
    End Sub

    ''' <summary>
    ''' Parent header width is 6.3 cm per level covered, plus 0.5 cm for each level above 1. For
    ''' example, nivel 2 gives 18.9+0.5 = 19.4 cm. Height is one title row.
    ''' </summary>
    Private Function crearTxtPadre(sufijoNombre As String, strPropiedad As String, nivel As Integer) As TextBox
        Dim ancho As Double = (6.3 * (nivel + 1))
        If nivel > 1 Then ancho = ancho + (0.5 * (nivel - 1))
        Return crearTxt(sufijoNombre, strPropiedad, nivel, ancho, ALTO_TIT, True, FORM_STRING_CENTER)
    End Function

    ''' <summary>
    ''' Fixed 6.3 cm wide and ALTO_TIT*nivel high, so a level-0 call would give a box of zero
    ''' height.
    ''' </summary>
    Private Function crearTxtTotal(sufijoNombre As String, strPropiedad As String, nivel As Integer) As TextBox
        Dim ancho As Double = 6.3
        Dim alto = (ALTO_TIT * nivel)
        Return crearTxt(sufijoNombre, strPropiedad, nivel, ancho, alto, True, FORM_STRING_CENTER)
    End Function

    ''' <summary>
    ''' 0.5 cm wide and tall enough for nivel+1 title rows plus the subtitle. For example, nivel 1
    ''' gives 0.6*2+0.4 = 1.6 cm.
    ''' </summary>
    Private Function crearTxtExpandir(sufijoNombre As String, strPropiedad As String, nivel As Integer) As TextBox
        Dim alto As Double = (ALTO_TIT * (nivel + 1)) + ALTO_SUBT
        Return crearTxt(sufijoNombre, strPropiedad, nivel, 0.5, alto, False, FORM_STRING_CENTER)
    End Function

    ''' <summary>
    ''' For boxes that span every header level: ALTO_TIT*niveles, plus ALTO_SUBT unless conSubTit is
    ''' set. The name always takes level 0.
    ''' </summary>
    Private Function crearTxtAfuera(sufijoNombre As String, strPropiedad As String, niveles As Integer, ancho As Double, Optional conSubTit As Boolean = False, Optional negrita As Boolean = False, Optional formato As String = FORM_STRING_LEFT) As TextBox
        Dim alto As Double = (ALTO_TIT * niveles)
        If Not conSubTit Then alto = alto + ALTO_SUBT
        Return crearTxt(sufijoNombre, strPropiedad, 0, ancho, alto, negrita, formato)
    End Function

    ''' <summary>
    ''' Shared factory for every cell and header. A value starting with "=" is a report expression;
    ''' any other value shows as literal text.
    ''' </summary>
    Private Function crearTxt(nombre As String, strPropiedad As String, nivel As Integer, ancho As Double, alto As Double, Optional negrita As Boolean = False, Optional formato As String = FORM_STRING_LEFT) As TextBox

        Dim txt As New TextBox

        ' Adds "txt" unless the trimmed name already starts with it, then appends _nivel. For
        ' example, "Padre" at level 2 becomes "txtPadre_2" and "txtPadre" stays "txtPadre_2".
        txt.Name = IIf(Not nombre.Trim.ToLower.StartsWith("txt"), "txt", "") & nombre & "_" & nivel
        txt.Value = strPropiedad
        ' Sizes are rounded to two decimals before being turned into units. For example,
        ' 19.4000001 becomes 19.4 cm.
        ancho = Math.Round(ancho, 2, MidpointRounding.AwayFromZero)
        alto = Math.Round(alto, 2, MidpointRounding.AwayFromZero)
        txt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(ancho), Telerik.Reporting.Drawing.Unit.Cm(alto))

        With txt.Style
            .BorderStyle.Default = BorderType.Solid
            .BorderStyle.Left = BorderType.Solid
            .BorderStyle.Right = BorderType.Solid
            .BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.3)
            .Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            .VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            If negrita Then .Font.Bold = True
            ' N0, N2 and P2 align right. P2 multiplies by 100, so the percentage expressions
            ' return fractions such as 0.25.
            Select Case formato
                Case FORM_INTEGER
                    txt.Format = "{0:N0}"
                    .TextAlign = HorizontalAlign.Right
                Case FORM_DECIMAL
                    txt.Format = "{0:N2}"
                    .TextAlign = HorizontalAlign.Right
                Case FORM_PERCENTAGE
                    txt.Format = "{0:P2}"
                    .TextAlign = HorizontalAlign.Right
                Case FORM_STRING_CENTER
                    .TextAlign = HorizontalAlign.Center
                Case Else
                    .TextAlign = HorizontalAlign.Left
            End Select
            ' Clearing the style name keeps the inline style set above in effect.
            txt.StyleName = ""
        End With

        Return txt

    End Function

    ''' <summary>
    ''' For RUBRO lines, level 0 is the rubro itself. Higher levels index RubrosPadres at Count
    ''' minus nivel, clamped at 0. For example, with 3 parents, level 1 reads index 2, level 3 index
    ''' 0, and level 5 is clamped to index 0. Other kinds get a New rubro.
    ''' </summary>
    Public Shared Function RubroPadre(tipo As String, Rubro As rubro, nivel As Integer) As rubro
        If tipo = constRubro Then
            If nivel = 0 Then Return Rubro
            Dim indice As Integer = Rubro.RubrosPadres.Count - nivel
            If indice < 0 Then indice = 0
            Return Rubro.RubrosPadres(indice)
        Else
            Return New rubro
        End If
    End Function

    ''' <summary>
    ''' Key of the parent column groups. Non-RUBRO lines return their tipo at every level, so all
    ''' CONCEPTO lines stay in one branch up to the root.
    ''' </summary>
    Public Shared Function GrupoPadreId(tipo As String, Rubro As rubro, nivel As Integer) As String

        If tipo = constRubro Then
            Return RubroPadre(tipo, Rubro, nivel).id.ToString
        Else
            Return tipo
        End If

    End Function
    ''' <summary>
    ''' Header text matching GrupoPadreId: the parent's description for RUBRO lines, the tipo for
    ''' others.
    ''' </summary>
    Public Shared Function vGrupoPadre(tipo As String, Rubro As rubro, nivel As Integer) As String

        If tipo = constRubro Then
            Return RubroPadre(tipo, Rubro, nivel).descripcion
        Else
            Return tipo
        End If

    End Function

    ''' <summary>
    ''' Sums vImporte over the shared list for one kind and one parent group at the given level. A
    ''' clienteId of 0 takes all clients; otherwise the rows are matched by Cliente.id, not by
    ''' fila_id.
    ''' </summary>
    Public Shared Function TotalImporteGrupo(tipo As String, nivel As Integer, grupoId As String, clienteId As Integer) As Decimal
        Dim fv = (From v In lstClsVentas
                  Where v.tipo = tipo _
                  And GrupoPadreId(tipo, v.Rubro, nivel) = grupoId _
                  And (clienteId = 0 OrElse v.Cliente.id = clienteId)).ToList
        Return fv.Select(Function(v) v.vImporte).Sum
    End Function

    ''' <summary>
    ''' Untyped because it is called from report expressions. A null or non-numeric argument returns
    ''' 0, 0 sums every row, and any other value sums the rows with that fila_id. The result depends
    ''' on the shared list being set at binding.
    ''' </summary>
    Public Shared Function TotalImporteFila(filaId) As Decimal
        If filaId IsNot Nothing AndAlso IsNumeric(filaId) Then
            Dim fv = (From v In lstClsVentas
                      Where filaId = 0 OrElse v.fila_id = filaId).ToList
            Return fv.Select(Function(v) v.vImporte).Sum
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Same filter as TotalImporteGrupo over cantidad, so credit-note lines contribute 0.
    ''' </summary>
    Public Shared Function TotalCantidadGrupo(tipo As String, nivel As Integer, grupoId As String, clienteId As Integer) As Decimal
        Dim fv = (From v In lstClsVentas
                  Where v.tipo = tipo _
                  And GrupoPadreId(tipo, v.Rubro, nivel) = grupoId _
                  And (clienteId = 0 OrElse v.Cliente.id = clienteId))
        Return fv.Select(Function(v) v.cantidad).Sum
    End Function

    ''' <summary>
    ''' Quantity counterpart of TotalImporteFila, with the same rules for null, non-numeric and 0.
    ''' </summary>
    Public Shared Function TotalCantidadFila(filaId) As Decimal
        If filaId IsNot Nothing AndAlso IsNumeric(filaId) Then
            Dim fv = (From v In lstClsVentas
                      Where filaId = 0 OrElse v.fila_id = filaId)
            Return fv.Select(Function(v) v.cantidad).Sum
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Sums vUtilidad over every row in the shared list.
    ''' </summary>
    Public Shared Function TotalUtilidad() As Decimal
        Return lstClsVentas.Sum(Function(x) x.vUtilidad)
    End Function

    ''' <summary>
    ''' Runs as the report binds, after the user has chosen the parameters, which is why the sort
    ''' and the header text are applied here and not in CargarDatos.
    ''' </summary>
    Private Sub rptRankingVtaClienteRubro_Ant_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        Dim processingReport = CType(sender, Telerik.Reporting.Processing.Report)
        ' The total functions read the rows of this report, whatever report was loaded last.
        lstClsVentas = ctbVentas.DataSource

        ' For example, the defaults print "Ordenado por: IMPORTE Descendente". Any sentido other
        ' than 0 prints Descendente.
        txtFechas.Value = strFiltros &
        vbNewLine & "Ordenado por: " & processingReport.Parameters("parOrdenarPor").Value & " " & IIf(processingReport.Parameters("parSentido").Value = 0, "Ascendente", "Descendente")

        'quita el SortExpressions anterior
        grpFila.Sortings.Clear()

        ' SUM expressions rank each client or seller by its row total. The name option sorts by
        ' the first vFilaApeyNom in the group.
        Dim sortExpression As String = ""
        Select Case processingReport.Parameters("parOrdenarPor").Value
            Case ORDENAR_POR_CANTIDAD
                sortExpression = "=SUM(cantidad)"
            Case ORDENAR_POR_UTILIDAD
                sortExpression = "=SUM(vUtilidad)"
            Case ORDENAR_POR_AYN
                sortExpression = "=First(Fields.vFilaApeyNom)"
            Case Else
                sortExpression = "=SUM(vImporte)"
        End Select
        ' Passed unchanged as the sort direction, matching the 0 and 1 values offered by
        ' parSentido.
        Dim sentido As Integer = processingReport.Parameters("parSentido").Value
        grpFila.Sortings.AddRange(New Telerik.Reporting.Sorting() _
            {
                New Telerik.Reporting.Sorting(sortExpression, sentido)
            })
    End Sub

    ''' <summary>
    ''' One row per invoice line, with its client, seller, rubro, service and journal entries. Its
    ''' properties are the fields that the crosstab expressions and the Shared totals read.
    ''' </summary>
    Private Class clsVentas

        Public Property Servicio As servicio
        Public Property Rubro As rubro
        Public Property lstLDFcLinea As List(Of libro_diario)
        Public Property FacturaLinea As factura_linea
        Public Property Cliente As cliente
        Public Property Usuario As usuario
        ''' <summary>The mode of the report that built the row: rows keyed by client, else by seller.</summary>
        Friend Property agruparCliente As Boolean

        ''' <summary>
        ''' The leaf column key: the rubro id as text for RUBRO lines, the kind name otherwise.
        ''' </summary>
        Public ReadOnly Property GrupoId As String
            Get
                If tipo = constRubro Then
                    Return Rubro.id.ToString
                Else
                    Return tipo
                End If
            End Get
        End Property

        ''' <summary>
        ''' The checks run in order, so a line with a producto_id or producto_stk_id is RUBRO even if it also has a
        ''' servicio_id or orden_id. A line with none of them is "".
        ''' </summary>
        Public ReadOnly Property tipo As String
            Get
                If FacturaLinea.producto_stk_id > 0 OrElse FacturaLinea.producto_id > 0 Then Return constRubro
                If FacturaLinea.servicio_id > 0 Then Return constConcepto
                If FacturaLinea.orden_id > 0 Then Return constServicio
                Return ""
            End Get
        End Property

        ''' <summary>
        ''' Cache for vImporte. 0 means not yet computed, so a line whose importe really is 0 is
        ''' recomputed on each read.
        ''' </summary>
        Private _vImporte As Decimal

        ''' <summary>
        ''' Starts from the line's subtotal. If the line carries a promotion additional name, it
        ''' then adds vAdicPromocionFactura for each zero-price, bonified promotion line on the same
        ''' invoice, negated on credit notes.
        ''' </summary>
        Public ReadOnly Property vImporte As Decimal
            Get
                If _vImporte = 0 Then _vImporte = 0
                If _vImporte = 0 Then
                    _vImporte = FacturaLinea.v_Subtotal
                    If (From x In FacturaLinea.vLstNombresAdicionales Where x.StartsWith(factura_linea.vNombreAdicPromocionFactura)).Any Then
                        For Each l In FacturaLinea.Factura.lst_FacturaLinea.Where(Function(x) x.precio = 0 And x.bonificacion <> 0 And x.promocion_linea_id > 0).ToList
                            _vImporte += IIf(FacturaLinea.Factura.tipo_factura = "NOTA DE CREDITO", -1, 1) * FacturaLinea.vAdicPromocionFactura(l.promocion_linea_id)
                        Next
                    End If
                End If
                Return _vImporte
            End Get
        End Property

        ''' <summary>
        ''' Credit-note units only. cantidad returns 0 for the same lines, so each line counts in
        ''' exactly one of the two quantity columns.
        ''' </summary>
        Public ReadOnly Property vCantidadNC As Decimal
            Get
                If FacturaLinea.Factura.tipo_factura = "NOTA DE CREDITO" Then Return FacturaLinea.cantidad
                Return 0
            End Get
        End Property

        Private _vCosto As Decimal
        ''' <summary>
        ''' Sums the creditor amounts of the line's journal entries whose account root matches the
        ''' root of the receivable account of the rubro (RUBRO) or the service (CONCEPTO). Other
        ''' kinds keep 0. The result is cached under the same zero rule as vImporte.
        ''' </summary>
        Public ReadOnly Property vCosto As Decimal
            Get
                If _vCosto = 0 Then
                    If tipo = constRubro Then
                        _vCosto = lstLDFcLinea.Sum(Function(x) IIf(x.Cuenta.getRoot.id = Rubro.Cuenta.vCuentaACobrar.getRoot.id, x.v_ImporteAcreedor, 0D))
                    ElseIf tipo = constConcepto Then
                        _vCosto = lstLDFcLinea.Sum(Function(x) IIf(x.Cuenta.getRoot.id = Servicio.Cuenta.vCuentaACobrar.getRoot.id, x.v_ImporteAcreedor, 0D))
                    End If
                End If
                Return _vCosto
            End Get
        End Property

        ''' <summary>
        ''' Adds vCosto to vImporte as each comes, so the sign of the journal amounts decides the
        ''' result. This is the figure the UTILIDAD sort sums.
        ''' </summary>
        Public ReadOnly Property vUtilidad As Decimal
            Get
                Return vImporte + vCosto
            End Get
        End Property

        Public ReadOnly Property vCliente As String
            Get
                Return Cliente.ApeyNom
            End Get
        End Property

        Public ReadOnly Property vDni As String
            Get
                Return Cliente.nro_documento
            End Get
        End Property

        Public ReadOnly Property vUsuario As String
            Get
                Return Usuario.ApeyNom
            End Get
        End Property

        ''' <summary>
        ''' Keyed by client or by seller, according to the row's agruparCliente.
        ''' </summary>
        Public ReadOnly Property fila_id As Integer
            Get
                If agruparCliente Then Return entidad_id
                Return usuario_id
            End Get
        End Property
        ''' <summary>
        ''' Row header text and name-sort key, chosen by the same flag as fila_id so each name
        ''' matches its group.
        ''' </summary>
        Public ReadOnly Property vFilaApeyNom As String
            Get
                If agruparCliente Then Return vCliente
                Return vUsuario
            End Get
        End Property

        Public ReadOnly Property entidad_id As Integer
            Get
                Return Cliente.entidad_id
            End Get
        End Property

        Public ReadOnly Property usuario_id As Integer
            Get
                Return Usuario.entidad_id
            End Get
        End Property

        ''' <summary>
        ''' 0 on credit notes, so returned units do not inflate the # column or the quantity
        ''' ranking.
        ''' </summary>
        Public ReadOnly Property cantidad As Decimal
            Get
                If FacturaLinea.Factura.tipo_factura = "NOTA DE CREDITO" Then
                    Return 0
                End If
                Return FacturaLinea.cantidad
            End Get
        End Property

        ''' <summary>
        ''' Leaf header text: the rubro description for RUBRO lines, the kind name otherwise,
        ''' matching GrupoId.
        ''' </summary>
        Public ReadOnly Property vGrupo As String
            Get
                If tipo = constRubro Then
                    Return Rubro.descripcion
                Else
                    Return tipo
                End If
            End Get
        End Property

    End Class


End Class
