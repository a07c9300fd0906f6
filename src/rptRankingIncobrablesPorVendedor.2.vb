' Builds a ranking of overdue, unpaid current-account debts per customer and seller, and shows it
' in a crosstab. A MySQL query groups ledger entries per customer and voucher, and each group
' becomes a Deuda. The customers and sellers behind those debts are then loaded in two batch
' lookups and attached to each debt. A progress form is shown while this runs. CargarParametros
' fills the report parameters from the loaded debts, and the ItemDataBinding handler reads those
' parameters to set sorting and visibility. The constructor must store the session before
' CargarDatos runs, because the query and the lazy loaders take their connection from it.
Option Compare Text

Imports System.Windows.Forms

Partial Public Class rptRankingIncobrablesPorVendedor
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Filled by CargarDatos with one batch lookup over the distinct customer ids of the debts,
    ''' then searched with Find to attach each customer to its debt.
    ''' </summary>
    Dim lstEntidades As New List(Of modEntities.entidad)
    ''' <summary>
    ''' Same as lstEntidades but for the distinct vendedor_id values, which the query takes from the
    ''' invoice's usuario_id.
    ''' </summary>
    Dim lstVendedores As New List(Of modEntities.entidad)

    'Variables para la barra de progreso

    Public Sub New(ByVal varSesion As modEntities.ClsVariablesSesion)
        InitializeComponent()
        ' Stores the session in the shared instance, because getConsulta, FillList callers and the
        ' lazy getters of Deuda all read getConn from it rather than from this report.
        modEntities.ClsVariablesSesion.Instancia = varSesion
    End Sub

    ''' <summary>
    ''' Holds the id/valor pairs bound to the report parameters' available values, where "id" is the
    ''' ValueMember and "valor" the DisplayMember; the Object arguments are converted to strings on
    ''' assignment.
    ''' </summary>
    Private Class Orden
        Public Property id As String
        Public Property valor As String
        Public Sub New(_id As Object,
                    _valor As Object)
            Me.id = _id
            Me.valor = _valor
        End Sub
    End Class

    ''' <summary>
    ''' Holds one result row of the debt query: the outstanding balance of one customer on one
    ''' voucher, with the ids needed to load its invoice process, customer and seller.
    ''' </summary>
    Private Class Deuda
        Public Property procesoId_deLaFactura As Integer = 0
        Public Property entidad_id As Integer = 0
        Public Property vendedor_id As Integer = 0
        Public Property convenio As String = 0
        Public Property deuda As Decimal = 0
        ''' <summary>
        ''' Loads lazily and caches: the first Get creates an empty proceso and fills it only when
        ''' the id is above 0, so an unmatched invoice (id 0 from the query) yields an empty object
        ''' without a database call.
        ''' </summary>
        Public Property ProcesoDeLaFactura As modEntities.proceso
            Get
                If _ProcesoDeLaFactura Is Nothing Then
                    _ProcesoDeLaFactura = New modEntities.proceso
                    If Me.procesoId_deLaFactura > 0 Then
                        _ProcesoDeLaFactura.FillByproceso(Me.procesoId_deLaFactura, modEntities.ClsVariablesSesion.Instancia.getConn)
                    End If
                End If
                Return _ProcesoDeLaFactura
            End Get
            Set(value As modEntities.proceso)
                _ProcesoDeLaFactura = value
            End Set
        End Property
        Private _ProcesoDeLaFactura As modEntities.proceso
        ''' <summary>
        ''' Works like ProcesoDeLaFactura. CargarDatos sets it from the batch list; if Find returned
        ''' Nothing, the field stays Nothing and the next Get falls back to loading this one
        ''' customer on its own.
        ''' </summary>
        Public Property Entidad As modEntities.entidad
            Get
                If _Entidad Is Nothing Then
                    _Entidad = New modEntities.entidad
                    If Me.entidad_id > 0 Then
                        _Entidad.FillByEntidad(Me.entidad_id, modEntities.ClsVariablesSesion.Instancia.getConn)
                    End If
                End If
                Return _Entidad
            End Get
            Set(value As modEntities.entidad)
                _Entidad = value
            End Set
        End Property
        Private _Entidad As modEntities.entidad
        ''' <summary>
        ''' Works like Entidad. A vendedor_id of 0 gives an empty entidad with no query, so ApeyNom
        ''' and id then come from a blank object.
        ''' </summary>
        Public Property Vendedor As modEntities.entidad
            Get
                If _Vendedor Is Nothing Then
                    _Vendedor = New modEntities.entidad
                    If Me.vendedor_id > 0 Then
                        _Vendedor.FillByEntidad(Me.vendedor_id, modEntities.ClsVariablesSesion.Instancia.getConn)
                    End If
                End If
                Return _Vendedor
            End Get
            Set(value As modEntities.entidad)
                _Vendedor = value
            End Set
        End Property
        Private _Vendedor As modEntities.entidad
        ''' <summary>
        ''' Copies one DataRow into O, mapping each DBNull to 0 or "". It is called as
        ''' O.CargarFila(Fila, O), so the target is the same object. Column names must match the
        ''' aliases in getConsulta.
        ''' </summary>
        Private Sub CargarFila(ByRef Fila As DataRow,
                               ByRef O As Deuda)
            If Fila("procesoId_DeLaFactura") IsNot DBNull.Value Then
                O.procesoId_deLaFactura = CInt(Fila("procesoId_DeLaFactura"))
            Else
                O.procesoId_deLaFactura = 0
            End If
            If Fila("entidad_id") IsNot DBNull.Value Then
                O.entidad_id = CInt(Fila("entidad_id"))
            Else
                O.entidad_id = 0
            End If
            If Fila("vendedor_id") IsNot DBNull.Value Then
                O.vendedor_id = CInt(Fila("vendedor_id"))
            Else
                O.vendedor_id = 0
            End If
            If Fila("convenio") IsNot DBNull.Value Then
                O.convenio = CStr(Fila("convenio"))
            Else
                O.convenio = ""
            End If
            If Fila("deuda") IsNot DBNull.Value Then
                O.deuda = CDec(Fila("deuda"))
            Else
                O.deuda = 0.0
            End If
        End Sub
        ''' <summary>
        ''' Appends one Deuda per row; an empty table leaves Lista unchanged, so FillList returns an
        ''' empty list rather than Nothing.
        ''' </summary>
        Private Shared Sub CargarLista(ByRef Dt As DataTable,
                                         ByRef Lista As List(Of Deuda))
            If Dt.Rows.Count > 0 Then
                For Each Fila As DataRow In Dt.Rows
                    Dim O As New Deuda
                    O.CargarFila(Fila, O)
                    Lista.Add(O)
                Next
            End If
        End Sub
        ''' <summary>
        ''' getConsulta both returns the SQL and adds its parameters to Cmd, so it must run on this
        ''' same command before the adapter fills. DataAdapter.Fill opens and closes the connection
        ''' itself when it is closed.
        ''' </summary>
        Public Shared Function FillList(ByRef _Conexion As MySql.Data.MySqlClient.MySqlConnection, ByVal mayorista As Boolean) As List(Of Deuda)
            Using Cmd As New MySql.Data.MySqlClient.MySqlCommand
                Dim Lista As New List(Of Deuda)
                Cmd.CommandText = getConsulta(mayorista, Cmd)
                Cmd.Connection = _Conexion
                Dim Da As New MySql.Data.MySqlClient.MySqlDataAdapter(Cmd)
                Dim Dt As New DataTable
                Da.Fill(Dt)
                CargarLista(Dt, Lista)
                Return Lista
            End Using
        End Function
        Private Shared Function getConsulta(ByVal FiltrarMayorista As Boolean, ByVal Cmd As MySql.Data.MySqlClient.MySqlCommand) As String
            Dim strSql = ""
            ' The cutoff goes back the number of months read from the parameter
            ' MESES_CONSIDERA_MOROSO. The next line then moves it back by its own day number minus
            ' one. Run on day 17 with 3 months, it goes back three months to day 17, then 16 days
            ' to day 1. Only dues before the start of that month count.
            Dim Fecha As Date = Date.Now.AddMonths(CInt(-CDbl(modEntities.parametro.GetValor("MESES_CONSIDERA_MOROSO", 3, "Cantidad de meses que se considera un cliente como moroso en el estado de la factura"))))
            Fecha = Fecha.AddDays(-Fecha.Day + 1)
            ' The cutoff is bound as a "yyyy/MM/dd" string parameter and compared by MySQL against
            ' l.vencimiento in the WHERE clause.
            Dim strFecha = Format(Fecha, "yyyy/MM/dd")

            ' Used as a subquery: only ledger accounts that appear in forma_pago with tipo 'CTA
            ' CTE' are counted as debt.
            Dim strQueryCuentas = "SELECT DISTINCT cuenta_id from forma_pago where tipo In ('CTA CTE')"

            ' Groups by customer and voucher; debt is debe minus haber. MAX picks one invoice
            ' process and one user per group, and IF(ISNULL) turns a voucher with no matching
            ' factura into 0. Example: debe 1000 and haber 400 give 600, which is kept; 500 and
            ' 500 give 0, which HAVING drops.
            strSql = vbCrLf & "SELECT MAX(IF(ISNULL(f.proceso_id), 0, f.proceso_id)) AS procesoId_DeLaFactura, l.entidad_id, MAX(f.usuario_id) as vendedor_id, sum(l.debe)-sum(l.haber) AS deuda, l.cuenta_id, c.descripcion AS convenio " &
                vbCrLf & "FROM libro_diario l " &
                vbCrLf & "LEFT JOIN factura f ON f.proceso_id=l.proceso_id " &
                vbCrLf & "JOIN cuenta c ON c.id=l.cuenta_id " & vbCrLf
            ' Keeps only customers whose category has the configured id or has it as padre_id,
            ' which covers the category and its direct children.
            If FiltrarMayorista Then
                Dim id_cat_mayorista = modEntities.parametro.GetValor("ID CATEGORIA MAYORISTA", "8", "Id de la categoria que corresponde a los mayoristas")
                strSql &=
                    "JOIN cliente_cliente_cat ccc ON ccc.entidad_id=l.entidad_id " & vbCrLf &
                    "JOIN cliente_categoria cc ON cc.id =ccc.cliente_categoria_id " & vbCrLf &
                    "WHERE (cc.padre_id = @idCatMayorista OR cc.id = @idCatMayorista) " & vbCrLf &
                    "AND l.vencimiento < @fecha" & vbCrLf
                ' The mayorista id parameter is added only in this branch, because only this
                ' branch's SQL references it; @fecha below is added for both.
                Cmd.Parameters.AddWithValue("@idCatMayorista", id_cat_mayorista)
            Else
                strSql &= "WHERE l.vencimiento < @fecha" & vbCrLf
            End If
            Cmd.Parameters.AddWithValue("@fecha", strFecha)
            ' HAVING filters on the alias deuda, so only groups with a positive balance become
            ' rows.
            strSql &=
                    "AND l.cuenta_id IN (" & strQueryCuentas & ") " & vbCrLf &
                    "GROUP BY l.entidad_id, l.comprobante " & vbCrLf &
                    "HAVING deuda > 0 " & vbCrLf

            Return strSql
        End Function
    End Class

    ''' <summary>
    ''' Runs the whole load in order: query debts, batch-load customers and sellers, link them to
    ''' each debt, close the progress form, then either bind the crosstab or hide it. The report
    ''' parameters are only set when there is at least one debt.
    ''' </summary>
    Public Sub CargarDatos(Optional ByVal mayoristas As Boolean = False)

        ' Sets the header logo from the branch's stored image bytes and stamps the print date and
        ' time.
        Me.picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Dim FechaHoraEmision = modEntities.ClsMain.FechaHora
        Me.txtImpresion.Value = "Impresión: " & FechaHoraEmision.ToShortDateString & " " & FechaHoraEmision.ToShortTimeString

        'Iniciamos la barra de progreso
        IniciarBarraDeProgresoProcesando(PASOS)
        'Comenzamos a procesar
        'Paso 1: Obtenemos las deudas
        Me.IncrementarBarraDeProgresoProcesando(1)
        ' The mayoristas flag selects the category-filtered query in getConsulta.
        Me.lstDeudores = Deuda.FillList(modEntities.ClsVariablesSesion.Instancia.getConn, mayoristas)

        'Paso 2: Obtenemos las entidades
        Me.IncrementarBarraDeProgresoProcesando(2)
        ' Distinct keeps each customer id once, so each list is loaded with a single query instead
        ' of one per debt.
        Me.lstEntidades = modEntities.entidad.FillListByEntidadIds((From d In lstDeudores Select d.entidad_id).Distinct.ToList(), modEntities.ClsVariablesSesion.Instancia.getConn)
        Me.lstVendedores = modEntities.entidad.FillListByEntidadIds((From d In lstDeudores Select d.vendedor_id).Distinct.ToList(), modEntities.ClsVariablesSesion.Instancia.getConn)

        'Paso 3: Vinculamos las entidades
        Me.IncrementarBarraDeProgresoProcesando(3)

        ' Jumps the bar to the last step before it is reused for the per-debt linking.
        Me.IncrementarBarraDeProgresoProcesando(PASOS)

        ' Resets the same form's bar so its maximum equals the debt count; each loop pass below
        ' adds exactly one, so Value ends at Maximum without exceeding it.
        Me.IniciarBarraDeProgresoCargando(Me.lstDeudores.Count)

        ' Find is a linear search, so linking costs debts × customers comparisons. A Nothing
        ' result leaves the lazy getter to load that entity on its own later.
        For Each deu In Me.lstDeudores
            deu.Entidad = lstEntidades.Find(Function(x) x.id = deu.entidad_id)
            deu.Vendedor = lstVendedores.Find(Function(x) x.id = deu.vendedor_id)
            ' The parameterless overload adds one and shows the percentage of debts linked.
            Me.IncrementarBarraDeProgresoProcesando()
        Next

        'Cerramos y salimos
        Me.Frm.Close()

        ' With no debts, the parameters are never filled and the crosstab is hidden instead of
        ' bound to an empty list.
        If lstDeudores.Count > 0 Then
            'Vinculamos a la tabla
            Me.CargarParametros()

            ' Each row is read through the Entidad and Vendedor getters. Estado repeats the
            ' convenio text, and Localidad joins the city name and province with no separator,
            ' e.g. "RosarioSanta Fe".
            Me.Crosstab1.DataSource = (From d In Me.lstDeudores
                                       Select New With {
                                            .ClienteId = d.Entidad.id,
                                            .VendedorId = d.Vendedor.id,
                                            .Vendedor = d.Vendedor.ApeyNom,
                                            .Convenio = d.convenio,
                                            .Estado = d.convenio,
                                            .FacturaId = d.procesoId_deLaFactura,
                                            .Deuda = d.deuda,
                                            .Localidad = d.Entidad.Localidad.nombre & d.Entidad.Localidad.v_provincia,
                                            .IdLocalidad = d.Entidad.Localidad.id,
                                            .Provincia = d.Entidad.Localidad.v_provincia
                                       }).ToList
        Else
            ' Hides the crosstab when there is nothing to rank.
            Me.Crosstab1.Visible = False
        End If


    End Sub

#Region "Barra de progreso"

    ''' <summary>
    ''' Creates the progress form around Pro and lbl, with the bar's maximum set to PASOS. The label
    ''' shows step 1, or PASOS when PASOS is 1 or less.
    ''' </summary>
    Private Sub IniciarBarraDeProgresoProcesando(ByVal maximoValor As Integer)
        Me.Frm = modFunciones.FuncUtiles.FormularioProgreso(Pro, lbl)
        'Defino el máximo que tendrá la barra
        Me.Pro.Value = 0
        Me.Pro.Maximum = PASOS
        'Defino la etiqueta
        Me.lbl.Text = "Procesando (Paso " & If(1 >= PASOS, PASOS, 1) & " de " & PASOS & " )... " & Math.Round((Me.Pro.Value * 100) / Me.Pro.Maximum).ToString & "%"

        'Muestro el formulario
        Me.Frm.Show()
        ' Forces a repaint so the form shows before the blocking query work that follows.
        Me.Frm.Refresh()
    End Sub
    ''' <summary>
    ''' Reuses the form created by IniciarBarraDeProgresoProcesando, so it must be called after that
    ''' method and before Frm is closed.
    ''' </summary>
    Private Sub IniciarBarraDeProgresoCargando(ByVal maximoValor As Integer)
        'Defino el máximo que tendrá la barra
        Me.Pro.Value = 0
        Me.Pro.Maximum = maximoValor
        'Defino la etiqueta
        Me.lbl.Text = "Cargando... " & Math.Round((Me.Pro.Value * 100) / Me.Pro.Maximum).ToString & "%"
        Me.Frm.Refresh()
    End Sub
    ''' <summary>
    ''' Clamps the value to PASOS: with PASOS = 3, a call with 5 sets Value to 3 while the label
    ''' still prints 5.
    ''' </summary>
    Private Sub IncrementarBarraDeProgresoProcesando(ByVal paso As Integer)
        Me.Pro.Value = If(paso >= PASOS, PASOS, paso)
        Me.Pro.Refresh()
        Me.lbl.Text = "Procesando (Paso " & paso & " de " & PASOS & " ).. "
        Me.Frm.Refresh()
    End Sub
    ''' <summary>
    ''' Raises Value by one. A ProgressBar throws if Value goes past Maximum, so the number of calls
    ''' must not exceed the maximum set by IniciarBarraDeProgresoCargando.
    ''' </summary>
    Private Sub IncrementarBarraDeProgresoProcesando()
        Me.Pro.Value += 1
        Me.Pro.Refresh()
        Me.lbl.Text = "Cargando.. " & Math.Round((Me.Pro.Value * 100) / Me.Pro.Maximum).ToString & "%"
        Me.Frm.Refresh()
    End Sub
#End Region

    ''' <summary>
    ''' Runs each time the crosstab binds and rebuilds the sorting from the current parameters.
    ''' Criterio "2" sorts descending; any other value sorts ascending.
    ''' </summary>
    Private Sub rptClientesQueNoCompran_ItemDataBinding(sender As System.Object, e As System.EventArgs) Handles Crosstab1.ItemDataBinding

        '1 ASC
        '2 DESC
        Dim direccion As Telerik.Reporting.SortDirection
        If Me.Crosstab1.Report.ReportParameters("Criterio").Value = "2" Then
            direccion = Telerik.Reporting.SortDirection.Desc
        Else
            direccion = Telerik.Reporting.SortDirection.Asc
        End If

        ' GetType Is matches only that exact action type; with any other action, no sorting or
        ' visibility is changed.
        If Me.txtCheck.Action.GetType Is GetType(Telerik.Reporting.ToggleVisibilityAction) Then
            Dim toggleAction = DirectCast(Me.txtCheck.Action, Telerik.Reporting.ToggleVisibilityAction)
            ' parExpandir drives both the expand mark and, below, the visibility of the convenio
            ' child group.
            toggleAction.DisplayExpandedMark = Me.ReportParameters("parExpandir").Value
            Dim firstRowGroup = Me.Crosstab1.RowGroups.FirstOrDefault()
            If firstRowGroup IsNot Nothing Then

                ' Clearing first keeps repeated bindings from stacking sortings on the group.
                firstRowGroup.Sortings.Clear()
                ' Option Compare Text makes this comparison case-insensitive, so the "Grupo"
                ' option matches "GRUPO" and goes to Case Else, which sorts by the group field.
                Select Case Me.ReportParameters("SortColumn").Value
                    Case <> "GRUPO"
                        'por campo seleccionado en el pv
                        Dim sortExpression As String
                        ' SortColumn values are aggregate expressions such as SUM(Fields.Deuda),
                        ' used as they are after "=".
                        sortExpression = String.Format("={0}", Me.ReportParameters("SortColumn").Value)
                        firstRowGroup.Sortings.AddRange(New Telerik.Reporting.Sorting() {
                        New Telerik.Reporting.Sorting(sortExpression, direccion)})
                    Case Else
                        ' With "idNinguna", no sorting is added and the group keeps its data
                        ' order.
                        If Me.ReportParameters("Agrupacion1").Value <> "idNinguna" Then
                            Dim sortExpression As String
                            sortExpression = String.Format("={0}", Me.ReportParameters("Agrupacion1").Value)
                            ' Maps a grouping id to the field name it sorts by: "idVendedor"
                            ' becomes "=idVendedor", then "=vendedor". Other values are used with
                            ' just "=" in front.
                            Select Case sortExpression
                                Case "=idVendedor"
                                    sortExpression = "=vendedor"
                                Case "=idLocalidad"
                                    sortExpression = "=localidad"
                                Case "=idConvenio"
                                    sortExpression = "=convenio"
                            End Select
                            firstRowGroup.Sortings.AddRange(New Telerik.Reporting.Sorting() {
                            New Telerik.Reporting.Sorting(sortExpression, direccion)})
                        End If
                End Select

                ' Only the first child group whose name is "convenio" is changed; Like with no
                ' wildcards under Option Compare Text is a case-insensitive equality.
                For Each grupo As Telerik.Reporting.TableGroup In firstRowGroup.ChildGroups
                    If grupo.Name.ToLower Like "convenio" Then
                        grupo.Sortings.Clear()
                        Select Case Me.ReportParameters("SortColumn").Value
                            Case <> "GRUPO"
                                'por campo seleccionado en el pv
                                Dim sortExpression As String
                                sortExpression = String.Format("={0}", Me.ReportParameters("SortColumn").Value)
                                grupo.Sortings.AddRange(New Telerik.Reporting.Sorting() {
                                New Telerik.Reporting.Sorting(sortExpression, direccion)})
                            Case Else
                                ' The second-level group sort needs both groupings set; if either
                                ' is "idNinguna", that group is left unsorted.
                                If Me.ReportParameters("Agrupacion1").Value <> "idNinguna" AndAlso Me.ReportParameters("Agrupacion2").Value <> "idNinguna" Then
                                    Dim sortExpression As String
                                    sortExpression = String.Format("={0}", Me.ReportParameters("Agrupacion2").Value)
                                    Select Case sortExpression
                                        Case "=idVendedor"
                                            sortExpression = "=vendedor"
                                        Case "=idLocalidad"
                                            sortExpression = "=localidad"
                                        Case "=idConvenio"
                                            sortExpression = "=convenio"
                                    End Select
                                    grupo.Sortings.AddRange(New Telerik.Reporting.Sorting() {
                                    New Telerik.Reporting.Sorting(sortExpression, direccion)})
                                End If
                        End Select


                        grupo.Visible = Me.ReportParameters("parExpandir").Value

                        Exit For
                    End If
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills the choices and defaults of each report parameter. The grouping, sort and order lists
    ''' are fixed; the seller, agreement and city lists come from the loaded debts, so CargarDatos
    ''' must have linked the entities first.
    ''' </summary>
    Private Sub CargarParametros()
        'Orden de localidad x importe deuda
        lstAgrupacion1.Add(New Orden("idNinguna", "Ninguna"))
        lstAgrupacion1.Add(New Orden("idConvenio", "Convenio"))
        lstAgrupacion1.Add(New Orden("idLocalidad", "Localidad"))
        lstAgrupacion1.Add(New Orden("idVendedor", "Vendedor"))

        With Me.Crosstab1.Report.ReportParameters("Agrupacion1").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstAgrupacion1
        End With
        ' Default first-level grouping is by seller.
        Me.Crosstab1.Report.ReportParameters("Agrupacion1").Value = "idVendedor"


        '////////////////////////////////////////
        lstAgrupacion2.Add(New Orden("idNinguna", "Ninguna"))
        lstAgrupacion2.Add(New Orden("idConvenio", "Convenio"))
        lstAgrupacion2.Add(New Orden("idLocalidad", "Localidad"))
        lstAgrupacion2.Add(New Orden("idVendedor", "Vendedor"))
        With Me.Crosstab1.Report.ReportParameters("Agrupacion2").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstAgrupacion2
        End With
        ' Default second-level grouping is by city.
        Me.Crosstab1.Report.ReportParameters("Agrupacion2").Value = "idLocalidad"

        Dim lstSort As New List(Of Orden)
        ' The ids are Telerik aggregate expressions that the binding handler prefixes with "=".
        ' "Grupo" instead makes it sort by the grouping field.
        lstSort.Add(New Orden("SUM(Fields.Deuda)", "Importe Deuda"))
        lstSort.Add(New Orden("COUNT(Fields.FacturaId)", "Ventas"))
        lstSort.Add(New Orden("COUNTDISTINCT(Fields.ClienteId)", "Clientes"))
        lstSort.Add(New Orden("Grupo", "Grupo"))
        With Me.Crosstab1.Report.ReportParameters("SortColumn").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstSort
        End With
        ' Default ranking is by total debt.
        Me.Crosstab1.Report.ReportParameters("SortColumn").Value = "SUM(Fields.Deuda)"

        Dim lstCriterio As New List(Of Orden)
        lstCriterio.Add(New Orden("1", "Ascendente"))
        lstCriterio.Add(New Orden("2", "Descendente"))
        With Me.Crosstab1.Report.ReportParameters("Criterio").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstCriterio
        End With
        ' Default order is ascending.
        Me.Crosstab1.Report.ReportParameters("Criterio").Value = "1"

        With Me.Crosstab1.Report.ReportParameters("Vendedor").AvailableValues
            .DisplayMember = "ApeyNom"
            .ValueMember = "id"
            ' Keeps the first seller object per id and sorts by name, so each seller appears once
            ' in the list.
            .DataSource = (From d In Me.lstDeudores
                           Select d.Vendedor
                      ).GroupBy(Function(v) v.id).Select(Function(g) g.First()).OrderBy(Function(Vendedor) Vendedor.ApeyNom).ToList
        End With
        ' Preselects every seller id, so no seller is filtered out at first.
        Me.Crosstab1.Report.ReportParameters("Vendedor").Value = (From d In Me.lstDeudores
                                                                  Select d.Vendedor.id
                      ).Distinct.ToArray

        With Me.Crosstab1.Report.ReportParameters("Convenio").AvailableValues
            .DisplayMember = "convenio"
            .ValueMember = "id"
            ' Key fields make Distinct compare the anonymous objects by value, leaving one entry
            ' per agreement text.
            .DataSource = (From d In Me.lstDeudores
                           Select New With {
                                   Key .convenio = d.convenio,
                                   Key .id = d.convenio
                                   }).Distinct.OrderBy(Function(a) a.convenio).ToList
        End With
        Me.Crosstab1.Report.ReportParameters("Convenio").Value = (From d In Me.lstDeudores
                                                                  Select d.convenio
                      ).Distinct.ToArray


        With Me.Crosstab1.Report.ReportParameters("Localidad").AvailableValues
            .DisplayMember = "localidad"
            .ValueMember = "id"
            ' Distinct works on the name and id together, so two cities with the same name but
            ' different ids stay separate entries.
            .DataSource = (From d In Me.lstDeudores
                           Select New With {
                                   Key .localidad = d.Entidad.Localidad.nombre,
                                   Key .id = d.Entidad.localidad_id
                                   }).Distinct.OrderBy(Function(a) a.localidad).ToList
        End With
        ' Preselects every city id present in the debts.
        Me.Crosstab1.Report.ReportParameters("Localidad").Value = (From d In Me.lstDeudores
                                                                   Select d.Entidad.localidad_id
                      ).Distinct.ToArray

        ' Holds the id and display pairs for the parExpandir choice.
        Dim expandir_cols As New List(Of modFunciones.FuncUtiles.datoBooleano)
        expandir_cols.Add(New modFunciones.FuncUtiles.datoBooleano("True", "Sí"))
        expandir_cols.Add(New modFunciones.FuncUtiles.datoBooleano("False", "No"))

        With Me.Report.ReportParameters("parExpandir").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = expandir_cols
        End With
        ' Defaults to collapsed, which hides the convenio child group and the expand mark in the
        ' binding handler.
        Me.Report.ReportParameters("parExpandir").Value = False
    End Sub

End Class
