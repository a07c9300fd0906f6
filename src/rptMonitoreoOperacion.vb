' Builds a landscape A4 Telerik report that counts logged operations per month against a crosstab
' whose category columns are generated at run time, one nested column group per category level,
' with count, points, pesos and percentage totals as extra columns and rows. CargarDatos drives
' everything: TituloReporte fills the page header, BuscarDatos loads the rows into the shared
' lstLog, getNiveles measures the deepest category chain, CrearCrosstab builds the grid and only
' then are the rows bound. The category groups are Telerik expressions that call the public shared
' getCategoriaNivel helpers with a level number written into the expression text. A superuser run
' also appends a text dump of the crosstab items to the desktop.
Option Compare Text

Imports modEntities
Imports modFunciones.FuncUtiles
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Public Class rptMonitoreoOperacion
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Shared, so every instance of the report sees the rows of the most recent BuscarDatos call;
    ''' getNiveles, CrearSeccionTotales and the data binding in CargarDatos all read it.
    ''' </summary>
    Private Shared lstLog As New List(Of log)

    ''' <summary>
    ''' Layout sizes in centimetres, as crearTxt wraps them with Unit.Cm; ALTO_TIT is the height of
    ''' one category header level and ALTO_DATO that of a data row.
    ''' </summary>
    Private Const ALTO_TIT As Double = 0.6
    Private Const ALTO_DATO As Double = 0.4
    Private Const ANCHO_DATO As Double = 2.8
    Private Const ANCHO_TITULO As Double = 1.5

    ''' <summary>
    ''' Format keys read only by the Select Case in crearTxt; a key it does not list falls through
    ''' to left alignment.
    ''' </summary>
    Private Const FORM_STRING_LEFT As String = "FORM_STRING_LEFT"
    Private Const FORM_STRING_CENTER As String = "FORM_STRING_CENTER"
    Private Const FORM_INTEGER As String = "FORM_INTEGER"
    Private Const FORM_DECIMAL As String = "FORM_DECIMAL"
    Private Const FORM_PERCENTAGE As String = "FORM_PERCENTAGE"


    Private strFiltros As String = ""

    Private grpFila As TableGroup
    ''' <summary>
    ''' Written by getNiveles; CargarDatos reads the return value into a local of the same name
    ''' instead of this field.
    ''' </summary>
    Private Shared totNiveles As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Component Designer generated code"
    'Required by the Telerik Reporting Designer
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
        Me.txtTitulo.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right
        Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.0322771072387695R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(15.267824172973633R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.4020917415618896R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtTitulo.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtTitulo.Style.Font.Bold = True
        Me.txtTitulo.Style.Font.Italic = True
        Me.txtTitulo.Style.Font.Name = "Courier New"
        Me.txtTitulo.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(15.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtTitulo.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.txtTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitulo.Value = "Monitoreo de Operaciones"
        '
        'txtImpresion
        '
        Me.txtImpresion.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right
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
        'rptMonitoreoOperacion
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptRankingVtaClienteRubro"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(27.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
#End Region

    ''' <summary>
    ''' The calls must keep this order: lstLog has to be loaded before getNiveles and before
    ''' CrearSeccionTotales turns its totals into expressions, and ctbLog only exists after
    ''' CrearCrosstab, so the DataSource assignment has to come last.
    ''' </summary>
    Public Sub CargarDatos(desde As Date, hasta As Date, tipoFecha As String,
                             lstUsuarios As List(Of usuario),
                             lstCategoria As List(Of log_categoria))
        'Modificar títulos si es necesario
        TituloReporte(desde, hasta, tipoFecha, lstUsuarios, lstCategoria)

#Region "Operaciones y conformación de la grilla dinámica"

        'DataGrid crosstab general
        BuscarDatos(desde, hasta, tipoFecha, lstUsuarios, lstCategoria)

        'Averiguar el máximo nivel de la categoría en el cual induce
        Dim totNiveles = getNiveles()

        CrearCrosstab(totNiveles)
        SerializarCrosstab()

        ' Each log becomes one FilaLogOperacion holding its id, category id, the category object,
        ' vCategoria, the category points and fechahora in the year-month pattern ("Y"); the
        ' category object is what the crosstab expressions pass as Log_categoria to the shared
        ' level helpers.
        ctbLog.DataSource = lstLog.Select(Function(l) New FilaLogOperacion(Of Integer, Integer, log_categoria, String, Decimal, String)(
                l.id, l.log_categoria_id,
                l.Log_categoria, l.vCategoria, l.Log_categoria.puntos, String.Format("{0}", l.fechahora.ToString("Y")))).ToList

        If ctbLog.ColumnGroups.Count > 1 Then
            Me.PageSettings.Landscape = True
        End If

#End Region

    End Sub

    ''' <summary>
    ''' Reduces the selected users and categories to id lists and replaces the shared lstLog with
    ''' the result of log.FillListByFilter on the session connection; the remaining filter arguments
    ''' are passed as empty strings, 0 or Nothing.
    ''' </summary>
    Private Sub BuscarDatos(
                               desde As Date, hasta As Date, tipoFecha As String,
                             lstUsuarios As List(Of usuario),
                             lstCategoria As List(Of log_categoria))

        Dim lstIdCategorias = lstCategoria.Select(Function(c) c.id).ToList
        Dim lstIdUsuarios = lstUsuarios.Select(Function(u) u.id).ToList
        lstLog = log.FillListByFilter(ClsVariablesSesion.Instancia.getConn, tipoFecha, desde, hasta, "", 0,
                                       lstIdCategorias,
                                       "", Nothing, Nothing, Nothing, Nothing, lstIdUsuarios)

    End Sub


    ''' <summary>
    ''' Sets the logo from the session branch's image bytes and a print stamp from
    ''' ClsMain.FechaHora, then builds the filter summary: a first line with tipoFecha and the date
    ''' range, then a "Usuarios:" line with names sorted alphabetically and a "Categorías:" line in
    ''' the given order, each added only when its list is non-empty.
    ''' </summary>
    Private Sub TituloReporte(desde As Date, hasta As Date, tipoFecha As String, lstUsuarios As List(Of usuario), lstCategoria As List(Of log_categoria))

        Me.Name = "MonitoreoDeOperaciones"
        picLogoEmpresa.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        Dim fechaHoraImpresion = ClsMain.FechaHora
        txtImpresion.Value = "Impresión: " & fechaHoraImpresion.ToShortDateString & " " & fechaHoraImpresion.ToShortTimeString
        strFiltros = String.Format("{0} Desde: {1} Hasta: {2}", tipoFecha, desde.ToShortDateString, hasta.ToShortDateString)
        If lstUsuarios IsNot Nothing AndAlso lstUsuarios.Count > 0 Then
            Dim separador As String = ", "
            Dim strUsuarios = String.Join(separador, lstUsuarios.OrderBy(Function(x) x.usuario).Select(Function(x) x.usuario))
            strFiltros &= String.Format("{0}Usuarios: {1}", vbNewLine, strUsuarios)
        End If
        If lstCategoria IsNot Nothing AndAlso lstCategoria.Count > 0 Then
            Dim separador As String = ", "
            Dim strCategorias = String.Join(separador, lstCategoria.Select(Function(x) x.vDescripcionMostrar))
            strFiltros &= String.Format("{0}Categorías: {1}", vbNewLine, strCategorias)
        End If
        txtFechas.Value = strFiltros

    End Sub

    ''' <summary>
    ''' A category's level is its count of recursive parents plus one, so a category with two
    ''' ancestors is level 3; logs with category id 0 or less are skipped, so the result is 0 when
    ''' no log has a category.
    ''' </summary>
    Private Function getNiveles() As Integer
        'Averiguar el máximo nivel de la categoría en el cual induce
        Dim totNiveles = 0
        For Each log In lstLog
            If log.log_categoria_id <= 0 Then Continue For
            Dim nivel = log.Log_categoria.vLstPadresRecursivos.Count + 1
            If nivel > totNiveles Then totNiveles = nivel
        Next
        rptMonitoreoOperacion.totNiveles = totNiveles
        Return totNiveles
    End Function

    ''' <summary>
    ''' Maps a level number to an entry of the category's parent list at index count - nivel. For a
    ''' category with two parents, level 1 takes index 1 (the last entry), level 2 takes index 0,
    ''' and level 3 gives a negative index and returns the category itself. A category with no
    ''' parents is returned at every level, so shallower categories repeat themselves in the deeper
    ''' column groups.
    ''' </summary>
    Public Shared Function getCategoriaNivel(Categoria As log_categoria, nivel As Integer) As log_categoria
        Dim maxNivel As Integer
        maxNivel = Categoria.vLstPadresRecursivos.Count
        Select Case maxNivel
            Case 0 : Return Categoria
            Case Else
                Dim IndiceNivelPadre = (maxNivel - nivel)
                If IndiceNivelPadre < 0 Then Return Categoria
                Return Categoria.vLstPadresRecursivos(IndiceNivelPadre)
        End Select
    End Function
    ''' <summary>
    ''' This function and the two below are called from expression strings built in
    ''' CrearSeccionCategorias through the name modReportes.rptMonitoreoOperacion; renaming them or
    ''' their class breaks only those strings, which the compiler does not check.
    ''' </summary>
    Public Shared Function getCategoriaNivelId(Categoria As log_categoria, nivel As Integer) As String
        Return getCategoriaNivel(Categoria, nivel).id.ToString
    End Function
    Public Shared Function vCategoriaNivelDescripcion(Categoria As log_categoria, nivel As Integer) As String
        Return getCategoriaNivel(Categoria, nivel).descripcion
    End Function
    Public Shared Function vCategoriaNivelOrden(Categoria As log_categoria, nivel As Integer) As Integer
        Return getCategoriaNivel(Categoria, nivel).orden
    End Function


#Region "Creación dinámica de CrossTab"
    ''' <summary>
    ''' Created in code by ConfigurarCrosstab rather than by the designer, so it is Nothing until
    ''' CrearCrosstab has run.
    ''' </summary>
    Friend WithEvents ctbLog As Crosstab
    ''' <summary>
    ''' Next body column and next body row to receive a total; CrearSeccionTotales resets both to 1
    ''' because column 0 holds the category count and row 0 the month row.
    ''' </summary>
    Private ixColTotal As Object = 1
    Private ixRowTotal As Object = 2
    ''' <summary>
    ''' Background colours for totals by position: total index ix uses entry ix - 1, and indexes
    ''' beyond the list get no colour.
    ''' </summary>
    Private lstColores As New List(Of System.Drawing.Color)

    ''' <summary>
    ''' ConfigurarCrosstab must run first because the other steps write into ctbLog; the month row
    ''' and category column take body row 0 and column 0, so the totals have to come last to append
    ''' after them.
    ''' </summary>
    Private Sub CrearCrosstab(niveles As Integer)
        ConfigurarCrosstab(niveles)
        CrearPrimeraColumnaYFila(niveles)
        CrearSeccionCategorias(niveles)
        CrearSeccionTotales(niveles)
    End Sub

    Private Sub ConfigurarCrosstab(niveles As Integer)
        ctbLog = New Crosstab()
        ctbLog.Name = "ctbLog"

        ctbLog.ColumnHeadersPrintOnEveryPage = True
        ctbLog.RowHeadersPrintOnEveryPage = True

        ctbLog.Location = New PointU(Telerik.Reporting.Drawing.Unit.Cm(0.032076530158519745R), Telerik.Reporting.Drawing.Unit.Cm(0.4002000391483307R))
        Dim anchoCantCirc As Double = 4.3
        ' Height leaves 0.8 cm plus one ALTO_TIT per category level, e.g. 3 levels give 0.8 + 1.8
        ' = 2.6 cm.
        Dim altoCantCirc = (0.8 + (niveles * ALTO_TIT))
        ctbLog.Size = New SizeU(Telerik.Reporting.Drawing.Unit.Cm(anchoCantCirc), Telerik.Reporting.Drawing.Unit.Cm(altoCantCirc))
        Me.detail.Items.AddRange(New ReportItemBase() {ctbLog})
    End Sub

    Private Sub CrearPrimeraColumnaYFila(niveles As Integer)

        Dim txtPrimerColumna = crearTxtAfuera("txtTitMes", "Mes", niveles, ANCHO_TITULO, False, True, FORM_STRING_CENTER)
        ' The corner spans one row per category header level so it sits beside all of them; with 0
        ' levels it still spans one row, matching the single level-0 group CrearSeccionCategorias
        ' creates.
        ctbLog.Corner.SetCellContent(0, 0, txtPrimerColumna, Math.Max(niveles, 1), 1)
        Dim txtTiulosFilas = crearTxt("txtValMes", "=mes", 0, ANCHO_TITULO, ALTO_DATO)
        ctbLog.Items.AddRange(New ReportItemBase() {txtPrimerColumna, txtTiulosFilas})
        ctbLog.Body.Rows.Add(New TableBodyRow() With {.Height = Telerik.Reporting.Drawing.Unit.Cm(ALTO_DATO)})

        ' Rows are grouped on the field mes, giving body row 0 one instance per distinct value.
        Dim grpRowValor = New TableGroup With {.Name = "tgRowValor", .ReportItem = txtTiulosFilas}
        grpRowValor.Groupings.AddRange({New Grouping("=mes")})
        ctbLog.RowGroups.Add(grpRowValor)
    End Sub

    Private Sub CrearSeccionCategorias(niveles As Integer)

        'Column Group 1
        ctbLog.Body.Columns.Add(New TableBodyColumn With {.Width = Telerik.Reporting.Drawing.Unit.Cm(ANCHO_DATO)})

        ' With no levels a single group at level 0 is built; otherwise levels 1 to niveles, each
        ' nested as a child of the previous one, so level 1 is the outermost header. Each group
        ' groups by the level's category id, sorts by its orden and shows its descripcion.
        Dim nivelDesde = 1
        If niveles = 0 Then nivelDesde = 0
        Dim ultimoGrupo As TableGroup
        For nivel = nivelDesde To niveles
            Dim txtPadre As TextBox = crearTxtPadre("txtTitCateg", "=modReportes.rptMonitoreoOperacion.vCategoriaNivelDescripcion(Log_categoria, " & nivel & ")", nivel)
            Dim newGrp = New TableGroup
            newGrp.Groupings.AddRange({New Grouping("=modReportes.rptMonitoreoOperacion.getCategoriaNivelId(Log_categoria, " & nivel & ")")})
            newGrp.Sortings.AddRange({New Sorting("=modReportes.rptMonitoreoOperacion.vCategoriaNivelOrden(Log_categoria, " & nivel & ")")})
            newGrp.Name = "tgColCateg" & nivel
            newGrp.ReportItem = txtPadre
            ctbLog.Items.AddRange(New ReportItemBase() {txtPadre})
            If ultimoGrupo Is Nothing Then
                ctbLog.ColumnGroups.Add(newGrp)
            Else
                ultimoGrupo.ChildGroups.Add(newGrp)
            End If
            ultimoGrupo = newGrp
        Next

        Dim txtCantidad As TextBox = crearTxt("txtValLog",
                                                "=count(id)",
                                                0, ANCHO_DATO, ALTO_DATO, False, FORM_INTEGER)
        ' Body cell (0,0) counts the logs where a month meets the innermost category group.
        ctbLog.Body.SetCellContent(0, 0, txtCantidad)
        ctbLog.Items.AddRange(New ReportItemBase() {txtCantidad})

    End Sub

    ''' <summary>
    ''' Grand totals are computed here from lstLog and written into the expressions as literal
    ''' numbers, with any decimal comma turned into a dot so the expression reads a number whatever
    ''' the culture. Example: 40 logs give "=CDbl(COUNT(id)) / 40", so a cell with 10 logs shows
    ''' 25.00%. A zero total leaves the expression empty, which gives a blank cell and avoids
    ''' dividing by zero.
    ''' </summary>
    Private Sub CrearSeccionTotales(niveles As Integer)

        Dim cotizacionPuntos = log_categoria.vCotizacionPuntos
        Dim cantLogTotal As Decimal = lstLog.Count
        Dim puntosTotal As Decimal = lstLog.Sum(Function(x) x.vPuntos)
        Dim pesosTotal = puntosTotal * cotizacionPuntos

        lstColores.Add(System.Drawing.Color.Orange)
        lstColores.Add(System.Drawing.Color.PeachPuff)
        lstColores.Add(System.Drawing.Color.Bisque)

        ' Six total column groups come first, at body columns 1 to 6, with headers as tall as all
        ' the category levels; the same six totals are then added as row groups at body rows 1 to
        ' 6.
        ixColTotal = 1
        AgregarTotal("CANT", "=COUNT(id)", niveles, True, niveles, rptMonitoreoOperacion.FORM_INTEGER)
        AgregarTotal("Puntos", "=SUM(puntos)", niveles, True, niveles, rptMonitoreoOperacion.FORM_DECIMAL)
        AgregarTotal("Pesos", $"=SUM(puntos) * {cotizacionPuntos.ToString.Replace(",", ".")}", niveles, True, niveles, rptMonitoreoOperacion.FORM_DECIMAL)

        Dim strPorcentaje As String = ""
        If cantLogTotal <> 0 Then strPorcentaje = $"=CDbl(COUNT(id)) / {cantLogTotal.ToString.Replace(",", ".")}"
        AgregarTotal("%Cant",
                     strPorcentaje,
                     niveles, True, niveles, rptMonitoreoOperacion.FORM_PERCENTAGE)
        If puntosTotal <> 0 Then
            strPorcentaje = $"=CDbl(SUM(puntos)) / {puntosTotal.ToString.Replace(",", ".")}"
        Else
            strPorcentaje = ""
        End If
        AgregarTotal("%Ptos", strPorcentaje, niveles, True, niveles, rptMonitoreoOperacion.FORM_PERCENTAGE)

        If pesosTotal <> 0 Then
            strPorcentaje = $"=SUM(puntos) * {cotizacionPuntos.ToString.Replace(",", ".")} / {pesosTotal.ToString.Replace(",", ".")}"
        Else
            strPorcentaje = ""
        End If
        AgregarTotal("%$", strPorcentaje, niveles, True, niveles, rptMonitoreoOperacion.FORM_PERCENTAGE)


        ixRowTotal = 1
        AgregarTotal("CANT", "=COUNT(id)", 1, False, niveles, rptMonitoreoOperacion.FORM_INTEGER)
        AgregarTotal("Puntos", "=SUM(puntos)", 1, False, niveles, rptMonitoreoOperacion.FORM_DECIMAL)
        AgregarTotal("Pesos", $"=SUM(puntos) * {cotizacionPuntos.ToString.Replace(",", ".")}", 1, False, niveles, rptMonitoreoOperacion.FORM_DECIMAL)
        If cantLogTotal <> 0 Then strPorcentaje = $"=CDbl(COUNT(id)) / {cantLogTotal.ToString.Replace(",", ".")}" Else strPorcentaje = ""
        AgregarTotal("%Cant", strPorcentaje, 1, False, niveles, rptMonitoreoOperacion.FORM_PERCENTAGE)
        If puntosTotal <> 0 Then strPorcentaje = $"=SUM(puntos) / {puntosTotal.ToString.Replace(",", ".")}" Else strPorcentaje = ""
        AgregarTotal("%Ptos", strPorcentaje, 1, False, niveles, rptMonitoreoOperacion.FORM_PERCENTAGE)
        If pesosTotal <> 0 Then strPorcentaje = $"=SUM(puntos) * {cotizacionPuntos.ToString.Replace(",", ".")} / {pesosTotal.ToString.Replace(",", ".")}" Else strPorcentaje = ""
        AgregarTotal("%$", strPorcentaje, 1, False, niveles, rptMonitoreoOperacion.FORM_PERCENTAGE)


    End Sub

    ''' <summary>
    ''' Picks the colour for the current column or row index, derives element names such as "%Cant"
    ''' to "ColTotalPorcCant" or "RowTotalPorcCant", adds a header group plus a value box and a
    ''' footer box, and places them. Column totals also set a second cell in body row 1 only if the
    ''' body already has more than one row.
    ''' </summary>
    Private Sub AgregarTotal(tituloTotal As String, strPropiedad As String, cantFilas As Integer, esColumna As Boolean, niveles As Integer, strFormato As String)

        Dim indColorFondoIni As Integer = 1
        Dim c As Object = Nothing

        Dim ix = IIf(esColumna, ixColTotal, ixRowTotal)
        If lstColores.Count > 0 AndAlso (ix - indColorFondoIni) < lstColores.Count Then
            c = lstColores(ix - indColorFondoIni)
        End If

        Dim nomElem As String = "ColTotal" & tituloTotal.Replace(" ", "_").Replace("%", "Porc").Replace("$", "Pesos")
        If Not esColumna Then nomElem = "RowTotal" & tituloTotal.Replace(" ", "_").Replace("%", "Porc").Replace("$", "Pesos")
        'Título de totales (columna o fila)
        Dim txtTituloTotal As TextBox = crearTxtTotal(String.Format("Tit{0}", nomElem), tituloTotal, cantFilas)
        If Not esColumna Then
            ' Row total headers sit under the month column, so they take its width and one data
            ' row's height instead of the header-level height.
            txtTituloTotal.Width = Telerik.Reporting.Drawing.Unit.Cm(ANCHO_TITULO)
            txtTituloTotal.Height = Telerik.Reporting.Drawing.Unit.Cm(rptMonitoreoOperacion.ALTO_DATO)
        End If
        Dim tgTitulo = New TableGroup With {.Name = String.Format("tg{0}", nomElem), .ReportItem = txtTituloTotal}
        ctbLog.Items.AddRange(New ReportItemBase() {txtTituloTotal})

        'Propiedad (columna totales) ya que es pribevex columna que ingresa
        Dim indCol As Object = IIf(esColumna, ixColTotal, 0)
        Dim indFil As Object = IIf(esColumna, 0, ixRowTotal)


        Dim txtPropiedad As TextBox = crearTxt(String.Format("txtVal{0}{1}", nomElem, indFil), strPropiedad, indCol, ANCHO_DATO, rptMonitoreoOperacion.ALTO_DATO, False, strFormato)
        If esColumna Then indFil += 1 Else indCol += 1
        Dim txtPropiedadPie As TextBox = crearTxt(String.Format("txtPie{0}{1}", nomElem, indFil), strPropiedad, indCol, ANCHO_DATO, rptMonitoreoOperacion.ALTO_DATO, True, strFormato)

        ctbLog.Items.AddRange(New ReportItemBase() {txtPropiedad, txtPropiedadPie})

        If c <> Nothing Then
            txtTituloTotal.Style.BackgroundColor = c
            txtPropiedad.Style.BackgroundColor = c
            txtPropiedadPie.Style.BackgroundColor = c
        End If

        If esColumna Then
            ctbLog.Body.Columns.Add(New TableBodyColumn With {.Width = Telerik.Reporting.Drawing.Unit.Cm(ANCHO_DATO)})
            ctbLog.ColumnGroups.Add(tgTitulo)
            ctbLog.Body.SetCellContent(0, ixColTotal, txtPropiedad)
            If ctbLog.Body.Rows.Count > 1 Then
                ctbLog.Body.SetCellContent(1, ixColTotal, txtPropiedadPie)
            End If
            ixColTotal += 1
        Else
            ' The row branch puts the row's expression in column 0 and its footer box on the
            ' diagonal cell (ixRowTotal, ixRowTotal). It then fills every other total column with
            ' an empty box. A blank to the left of the diagonal takes the row's colour, and one to
            ' the right takes the colour of its own column. Example: for the Puntos row (2) with
            ' ixColTotal at 7, column 1 gets PeachPuff, column 3 gets Bisque, and columns 4 to 6
            ' get no colour.
            ctbLog.Body.Rows.Add(New TableBodyRow() With {.Height = Telerik.Reporting.Drawing.Unit.Cm(rptMonitoreoOperacion.ALTO_TIT)})
            ctbLog.RowGroups.Add(tgTitulo)
            ctbLog.Body.SetCellContent(ixRowTotal, 0, txtPropiedad)
            If ctbLog.Body.Rows.Count > 1 Then
                ctbLog.Body.SetCellContent(ixRowTotal, ixRowTotal, txtPropiedadPie)
            End If
            For col = indColorFondoIni To ixColTotal - 1
                If col <> ixRowTotal Then
                    Dim txtTotal As TextBox = crearTxt(String.Format("txtPie{0}{1}", nomElem, indFil), "", col, rptMonitoreoOperacion.ANCHO_DATO, rptMonitoreoOperacion.ALTO_DATO, False, rptMonitoreoOperacion.FORM_STRING_CENTER)
                    ctbLog.Items.AddRange(New ReportItemBase() {txtTotal})
                    ctbLog.Body.SetCellContent(ixRowTotal, col, txtTotal)
                    Dim ixColor As Object = col
                    If col < ixRowTotal Then ixColor = ixRowTotal
                    If lstColores.Count > 0 AndAlso (ixColor - indColorFondoIni) < lstColores.Count Then
                        c = lstColores(ixColor - indColorFondoIni)
                    Else
                        c = Nothing
                    End If
                    If c <> Nothing Then
                        txtTotal.Style.BackgroundColor = c
                    End If
                End If
            Next
            ixRowTotal += 1
        End If


    End Sub
#End Region

#Region "Serializar CrossTab para ubicar problemas"

    ''' <summary>
    ''' Runs only for a superuser and appends, without overwriting, one line per TextBox item in the
    ''' crosstab (name, width, height, value) plus a dashed separator to crosstab.txt on the
    ''' desktop. The type test uses exact type equality, so items of derived types are left out.
    ''' </summary>
    Private Sub SerializarCrosstab()
        If ClsVariablesSesion.Instancia.Usuario.superusuario Then

            Dim separador = vbNewLine

            Dim crosstabTxt = ctbLog.Items.Where(Function(i) i.GetType Is GetType(TextBox)) _
                .Select(Function(it) CType(it, TextBox)).Select(Function(it) it.Name & " ancho: " & it.Width.Value & " alto: " & it.Height.Value & " value: " & it.Value)
            Dim strSerialización = String.Join(separador, crosstabTxt)
            strSerialización &= $"{vbNewLine}-----------------------------------------------{vbNewLine}"
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.Desktop & "\crosstab.txt", strSerialización, True)
        End If
    End Sub

#End Region


#Region "Funciones generales para creación de Crosstab"
    ''' <summary>
    ''' Category header box: one data column wide, one header level tall, bold and centred; nivel
    ''' only changes its name suffix.
    ''' </summary>
    Private Function crearTxtPadre(
                  sufijoNombre As String, strPropiedad As String, nivel As Integer
                  ) As TextBox
        Dim ancho As Double = ANCHO_DATO
        Dim txtPriorProducto As TextBox = crearTxt(sufijoNombre, strPropiedad, nivel, ancho, ALTO_TIT, True, FORM_STRING_CENTER)
        Return txtPriorProducto
    End Function

    ''' <summary>
    ''' Height spans the given number of header levels, e.g. 3 levels give 1.8 cm to line up with
    ''' three category headers; 0 still gives one level.
    ''' </summary>
    Private Function crearTxtTotal(
               sufijoNombre As String, strPropiedad As String, nivel As Integer
               ) As TextBox
        Dim ancho As Double = ANCHO_DATO
        Dim alto As Double = ALTO_TIT * nivel
        If nivel = 0 Then alto = ALTO_TIT
        Dim txtPriorProducto As TextBox = crearTxt(sufijoNombre, strPropiedad, nivel, ancho, alto, True, FORM_STRING_CENTER)
        Return txtPriorProducto
    End Function

    ''' <summary>
    ''' Same height rule as crearTxtTotal, but the name suffix is always _0 and the caller chooses
    ''' width, boldness and format.
    ''' </summary>
    Private Function crearTxtAfuera(
               sufijoNombre As String, strPropiedad As String, niveles As Integer, ancho As Double,
               Optional conSubTit As Boolean = False, Optional negrita As Boolean = False,
               Optional formato As String = FORM_STRING_LEFT) As TextBox

        Dim alto As Double = ALTO_TIT * niveles
        If niveles = 0 Then alto = ALTO_TIT
        Dim txtPriorProducto As TextBox = crearTxt(sufijoNombre, strPropiedad, 0, ancho, alto, negrita, formato)
        Return txtPriorProducto
    End Function

    ''' <summary>
    ''' Shared factory for every crosstab text box. The name gets a "txt" prefix unless it already
    ''' starts with it in any case, plus "_" and nivel, e.g. "TitColTotalCANT" at level 3 becomes
    ''' "txtTitColTotalCANT_3".
    ''' </summary>
    Private Function crearTxt(
                   nombre As String, strPropiedad As String, nivel As Integer,
                   ancho As Double, alto As Double,
                   Optional negrita As Boolean = False,
                   Optional formato As String = rptMonitoreoOperacion.FORM_STRING_LEFT) As TextBox
        Dim txtData = New TextBox
        txtData.Name = IIf(Not nombre.Trim.ToLower.StartsWith("txt"), "txt", "") & nombre & "_" & nivel
        txtData.Value = strPropiedad

        ' Rounding to two decimals drops binary noise from products such as 0.6 * 3 =
        ' 1.7999999999999998, which becomes 1.8 cm.
        ancho = Math.Round(ancho, 2, MidpointRounding.AwayFromZero)
        alto = Math.Round(alto, 2, MidpointRounding.AwayFromZero)

        txtData.Size = New SizeU(Telerik.Reporting.Drawing.Unit.Cm(ancho), Telerik.Reporting.Drawing.Unit.Cm(alto))
        txtData.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        txtData.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        txtData.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        txtData.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.30000001192092896R, Telerik.Reporting.Drawing.UnitType.Point)
        txtData.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        txtData.Style.VerticalAlign = VerticalAlign.Middle
        If negrita Then txtData.Style.Font.Bold = True
        ' Under Option Compare Text these key comparisons ignore case.
        Select Case formato
            Case rptMonitoreoOperacion.FORM_INTEGER
                txtData.Format = "{0:N0}"
                txtData.Style.TextAlign = HorizontalAlign.Right
            Case rptMonitoreoOperacion.FORM_DECIMAL
                txtData.Format = "{0:N2}"
                txtData.Style.TextAlign = HorizontalAlign.Right
            Case rptMonitoreoOperacion.FORM_PERCENTAGE
                txtData.Format = "{0:P2}"
                txtData.Style.TextAlign = HorizontalAlign.Right
            Case rptMonitoreoOperacion.FORM_STRING_CENTER
                txtData.Style.TextAlign = HorizontalAlign.Center
            Case Else
                txtData.Style.TextAlign = HorizontalAlign.Left
        End Select

        ' The style name is cleared so that only the inline styling set above applies.
        txtData.StyleName = ""
        Return txtData
    End Function
#End Region


End Class
