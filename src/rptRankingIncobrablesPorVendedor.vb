' Builds a crosstab report of overdue receivable balances, grouped and sorted by seller, convenio
' or locality. CargarDatos drives the flow: it loads aggregated debt rows through Deuda.FillList,
' fetches each row's customer and seller entities in bulk, fills the report parameters and binds
' flattened rows to Crosstab1, while a small progress window reports each step. The constructor
' must run first, because it stores the session whose connection every query and lazy getter uses.
' At render time the ItemDataBinding handler rebuilds the crosstab's group sorting and inner-group
' visibility from the parameters that CargarParametros set up. Option Compare Text makes the
' string comparisons and Like tests below case-insensitive, and the sorting logic relies on that.
Option Compare Text

Imports modEntities
Imports modFunciones
Imports Telerik.Reporting

Partial Public Class rptRankingIncobrablesPorVendedor
    Inherits Telerik.Reporting.Report

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents Crosstab2 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents txtPivotFila2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents txtTituloPivot1 As Telerik.Reporting.TextBox
    Friend WithEvents txtTituloPivot2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents txtPivot1 As Telerik.Reporting.TextBox
    Friend WithEvents txtPivot2 As Telerik.Reporting.TextBox
    Friend WithEvents Crosstab3 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox100 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox101 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox105 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox106 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox107 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox108 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox109 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox110 As Telerik.Reporting.TextBox
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Its action is checked in the ItemDataBinding handler; when it is a ToggleVisibilityAction,
    ''' its expanded mark follows parExpandir.
    ''' </summary>
    Friend WithEvents txtCheck As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents txtPivot1Fila As Telerik.Reporting.TextBox
    Friend WithEvents TextBox129 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox131 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox132 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox133 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox138 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox144 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox146 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox147 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox130 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox145 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Aggregated debt rows from FillList; both CargarParametros and the table built in CargarDatos
    ''' read them after each row's Entidad and Vendedor have been attached.
    ''' </summary>
    Private lstDeudores As New List(Of Deuda)
    ''' <summary>
    ''' Customer and seller entities are fetched once for all distinct ids, so the per-row lookups
    ''' in CargarDatos use an in-memory Find instead of one query per row.
    ''' </summary>
    Private lstEntidades As New List(Of entidad)
    Private lstVendedores As New List(Of entidad)
    ''' <summary>
    ''' Options for the two grouping parameters. CargarParametros only appends to these class-level
    ''' lists, so each call of it adds four more entries.
    ''' </summary>
    Private lstAgrupacion1 As New List(Of Orden)
    Private lstAgrupacion2 As New List(Of Orden)

    ''' <summary>
    ''' Id/label pair used as the item type for parameter option lists: id is bound as the parameter
    ''' value and valor as the shown text.
    ''' </summary>
    Private Class Orden
        Public Property id As String
        Public Property valor As String
        Public Sub New(_id, _valor)
            id = _id
            valor = _valor
        End Sub
    End Class


    ''' <summary>
    ''' Stores the given session in the shared ClsVariablesSesion.Instancia, which CargarDatos, the
    ''' entity loaders and Deuda's lazy getters all read for their connection, so the report must be
    ''' built before CargarDatos runs.
    ''' </summary>
    Public Sub New(varSesion As ClsVariablesSesion)
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()
        ClsVariablesSesion.Instancia = varSesion
        'Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Loads and binds the report data; call it after construction and before rendering. mayoristas
    ''' restricts the query to customers in the wholesale category tree. Progress runs in two
    ''' phases: fixed steps, then one tick per debt row, after which the window is closed.
    ''' </summary>
    Public Sub CargarDatos(Optional mayoristas As Boolean = False)
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        Dim ahora As DateTime = ClsMain.FechaHora
        txtImpresion.Value = "Impresión: " + ahora.ToShortDateString + " " + ahora.ToShortTimeString()

        IniciarBarraDeProgresoProcesando(PASOS)

        IncrementarBarraDeProgresoProcesando(1)
        ' One row per customer and voucher with a positive overdue balance; see getConsulta.
        lstDeudores = Deuda.FillList(ClsVariablesSesion.Instancia.getConn, mayoristas)

        IncrementarBarraDeProgresoProcesando(2)
        ' Distinct ids mean each entity is requested once: 50 rows from 8 customers ask for 8 ids.
        lstEntidades = entidad.FillListByEntidadIds((From d As Deuda In lstDeudores Select d.entidad_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
        lstVendedores = entidad.FillListByEntidadIds((From d As Deuda In lstDeudores Select d.vendedor_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

        IncrementarBarraDeProgresoProcesando(3)

        IncrementarBarraDeProgresoProcesando(4)

        ' Switches the same bar to a per-row scale: with 4 rows each tick adds 25%, so after the
        ' loop it reads 100%.
        IniciarBarraDeProgresoCargando(lstDeudores.Count)
        For Each d As Deuda In lstDeudores
            ' When Find returns Nothing the backing field stays empty, so the Entidad and Vendedor
            ' getters later create a new entidad and load it by id, or leave it blank for id 0.
            d.Entidad = lstEntidades.Find(Function(x) x.id = d.entidad_id)
            d.Vendedor = lstVendedores.Find(Function(x) x.id = d.vendedor_id)
            IncrementarBarraDeProgresoProcesando()
        Next

        ' The window is closed before the parameter setup and table projection, which report no
        ' progress.
        Frm.Close()

        ' With no rows the parameters are never loaded, and the crosstab is hidden instead of
        ' being bound to an empty source.
        If lstDeudores.Count > 0 Then
            CargarParametros()
            ' Flattens each debt into the fields that the crosstab and the sort expressions refer
            ' to. importeCuota, idProceso and id_entidad feed the SUM, COUNT and COUNTDISTINCT
            ' options in SortColumn. vendedor, localidad and convenio are the text keys that group
            ' sorting maps to. idConvenio repeats the convenio text, and localidad joins the
            ' locality name and province with no separator.
            Dim Table = (From d As Deuda In lstDeudores
             Select New With {.id_entidad = d.Entidad.id, .idVendedor = d.Vendedor.id, .vendedor = d.Vendedor.ApeyNom, .convenio = d.convenio, .idConvenio = d.convenio, .idProceso = d.procesoId_deLaFactura, .importeCuota = d.deuda _
               , .localidad = d.Entidad.Localidad.nombre + d.Entidad.Localidad.v_provincia _
               , .idLocalidad = d.Entidad.Localidad.id _
               , .provincia = d.Entidad.Localidad.v_provincia _
             }).ToList


            Crosstab1.DataSource = Table
        Else
            Crosstab1.Visible = False
        End If

    End Sub

#Region "Progress Bar"
    ''' <summary>
    ''' Progress window, bar and label shared by the four helpers; Frm is replaced by the form that
    ''' FuncUtiles.FormularioProgreso builds around Pro and lbl.
    ''' </summary>
    Dim Frm As New Form
    Dim Pro As New ProgressBar
    Dim lbl As New Label

    ''' <summary>
    ''' Number of fixed processing steps shown before the per-row phase.
    ''' </summary>
    Private Const PASOS As Integer = 4

    ''' <summary>
    ''' Opens the window for the step phase. The maximum is set from PASOS, and the first label
    ''' reads "Procesando (Paso 1 de 4 )... 0%".
    ''' </summary>
    Private Sub IniciarBarraDeProgresoProcesando(maximoValor As Integer)
        Frm = FuncUtiles.FormularioProgreso(Pro, lbl)
        Pro.Value = 0
        Pro.Maximum = PASOS
        lbl.Text = "Procesando (Paso " & 1 & " de " & PASOS & " )... " & Math.Round((Pro.Value * 100) / Pro.Maximum).ToString & "%"
        Frm.Show()
        Frm.Refresh()
    End Sub


    ''' <summary>
    ''' Reuses the open window and bar for the row phase: it resets the value to zero with
    ''' maximoValor as the new maximum, and Frm.Refresh repaints without reopening.
    ''' </summary>
    Private Sub IniciarBarraDeProgresoCargando(maximoValor As Integer)
        Pro.Value = 0
        Pro.Maximum = maximoValor
        lbl.Text = "Cargando... " & Math.Round((Pro.Value * 100) / Pro.Maximum).ToString & "%"

        Frm.Refresh()
    End Sub

    ''' <summary>
    ''' Sets the bar to a given step, clamped to PASOS so a larger step number fills the bar instead
    ''' of passing its maximum; paso 2 shows half the bar and "Paso 2 de 4".
    ''' </summary>
    Private Sub IncrementarBarraDeProgresoProcesando(paso As Integer)
        If paso >= PASOS Then
            Pro.Value = PASOS
        Else
            Pro.Value = paso
        End If
        Pro.Refresh()
        lbl.Text = "Procesando (Paso " & paso & " de " & PASOS & " ).. "
        Frm.Refresh()
    End Sub

    ''' <summary>
    ''' Row-phase tick: adds one and shows the rounded share of the maximum, so with 3 rows the
    ''' label goes 33%, 67%, 100%. CargarDatos calls it once per row, so the value reaches the
    ''' maximum set by IniciarBarraDeProgresoCargando without passing it.
    ''' </summary>
    Private Sub IncrementarBarraDeProgresoProcesando()
        Pro.Value += 1
        Pro.Refresh()
        lbl.Text = "Cargando.. " & Math.Round((Pro.Value * 100) / Pro.Maximum).ToString & "%"

        Frm.Refresh()
    End Sub

#End Region

    ''' <summary>
    ''' Runs when Crosstab1 binds, with the parameters already chosen, and rebuilds the row-group
    ''' sorting from them. Criterio "2" gives descending order and any other value ascending.
    ''' SortColumn holds either an aggregate expression used as a sort expression, or Grupo, which
    ''' sorts each level by its grouping field instead.
    ''' </summary>
    Private Sub rptClientesQueNoCompran_ItemDataBinding(sender As Object, e As EventArgs) Handles Crosstab1.ItemDataBinding
        Dim campo As String
        Dim sortField As SortDirection
        If Crosstab1.Report.ReportParameters("Criterio").Value = "2" Then
            sortField = SortDirection.Desc
        Else
            sortField = SortDirection.Asc
        End If


        ' Everything below runs only when txtCheck carries a toggle-visibility action; otherwise
        ' the sorting set in the designer is left as it is.
        If txtCheck.Action.[GetType]() Is GetType(ToggleVisibilityAction) Then
            DirectCast(txtCheck.Action, ToggleVisibilityAction).DisplayExpandedMark = CBool(ReportParameters("parExpandir").Value)

            ' Only the first row group is treated as the outer grouping level; with no row groups
            ' nothing is changed.
            Dim grupo As TableGroup = Crosstab1.RowGroups.FirstOrDefault()

            If grupo IsNot Nothing Then
                ' Clearing first means each binding replaces the previous sort instead of stacking
                ' another one.
                grupo.Sortings.Clear()
                ' Option Compare Text makes this comparison case-insensitive, so the option id
                ' "Grupo" matches "GRUPO" and takes the grouping branch.
                If ReportParameters("SortColumn").Value <> "GRUPO" Then
                    campo = String.Format("={0}", ReportParameters("SortColumn").Value)
                    grupo.Sortings.AddRange(New Sorting() {New Sorting(campo, sortField)})
                Else
                    If ReportParameters("Agrupacion1").Value <> "idNinguna" Then
                        ' Id fields are swapped for their text columns so that groups sort by the
                        ' shown name: Agrupacion1 "idVendedor" becomes "=vendedor". With
                        ' "idNinguna" the group is left with no sorting at all.
                        campo = String.Format("={0}", ReportParameters("Agrupacion1").Value)
                        Select Case campo
                            Case "=idVendedor"
                                campo = "=vendedor"
                            Case "=idLocalidad"
                                campo = "=localidad"
                            Case "=idConvenio"
                                campo = "=convenio"
                        End Select
                        grupo.Sortings.AddRange(New Sorting() {New Sorting(campo, sortField)})
                    End If
                End If

                ' Only the first child group named convenio, in any case, is adjusted. Like
                ' without wildcards acts as an equality test here, and Exit For stops after the
                ' match.
                For Each ChildGroup As TableGroup In grupo.ChildGroups
                    If ChildGroup.Name.ToLower Like "convenio" Then
                        ChildGroup.Sortings.Clear()
                        If ReportParameters("SortColumn").Value <> "GRUPO" Then
                            campo = String.Format("={0}", ReportParameters("SortColumn").Value)
                            ChildGroup.Sortings.AddRange(New Sorting() {New Sorting(campo, sortField)})
                        Else
                            ' The inner level is sorted by Agrupacion2 only when both groupings
                            ' are set; otherwise it keeps no sorting.
                            If ReportParameters("Agrupacion1").Value <> "idNinguna" AndAlso ReportParameters("Agrupacion2").Value <> "idNinguna" Then
                                campo = String.Format("={0}", ReportParameters("Agrupacion2").Value)
                                Select Case campo
                                    Case "=idVendedor"
                                        campo = "=vendedor"
                                    Case "=idLocalidad"
                                        campo = "=localidad"
                                    Case "=idConvenio"
                                        campo = "=convenio"
                                End Select
                                ChildGroup.Sortings.AddRange(New Sorting() {New Sorting(campo, sortField)})
                            End If
                        End If
                        ' Hides or shows the inner level according to parExpandir, matching the
                        ' expanded mark set on txtCheck.
                        ChildGroup.Visible = CBool(ReportParameters("parExpandir").Value)
                        Exit For
                    End If
                Next

            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills each report parameter's option list and default value. It needs lstDeudores with
    ''' Entidad and Vendedor attached, because the seller, convenio and locality options are taken
    ''' from the loaded rows. Options use Orden or anonymous types so that DisplayMember and
    ''' ValueMember name real properties.
    ''' </summary>
    Private Sub CargarParametros()
        lstAgrupacion1.Add(New Orden("idNinguna", "Ninguna"))
        lstAgrupacion1.Add(New Orden("idConvenio", "Convenio"))
        lstAgrupacion1.Add(New Orden("idLocalidad", "Localidad"))
        lstAgrupacion1.Add(New Orden("idVendedor", "Vendedor"))

        With Crosstab1.Report.ReportParameters("Agrupacion1").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstAgrupacion1
        End With
        ' Default layout: sellers at the outer level, localities inside.
        Crosstab1.Report.ReportParameters("Agrupacion1").Value = "idVendedor"

        lstAgrupacion2.Add(New Orden("idNinguna", "Ninguna"))
        lstAgrupacion2.Add(New Orden("idConvenio", "Convenio"))
        lstAgrupacion2.Add(New Orden("idLocalidad", "Localidad"))
        lstAgrupacion2.Add(New Orden("idVendedor", "Vendedor"))

        With Crosstab1.Report.ReportParameters("Agrupacion2").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstAgrupacion2
        End With
        Crosstab1.Report.ReportParameters("Agrupacion2").Value = "idLocalidad"


        ' Ids here are crosstab expressions; the binding handler prefixes "=" to use them as sort
        ' expressions, so "=COUNT(idProceso)" ranks groups by their number of rows. Grupo sorts by
        ' the grouping fields instead.
        Dim lst2 As New List(Of Orden)
        lst2.Add(New Orden("SUM(importeCuota)", "Importe Deuda"))
        lst2.Add(New Orden("COUNT(idProceso)", "Ventas"))
        lst2.Add(New Orden("COUNTDISTINCT(id_entidad)", "Clientes"))
        lst2.Add(New Orden("Grupo", "Grupo"))

        With Crosstab1.Report.ReportParameters("SortColumn").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lst2
        End With
        Crosstab1.Report.ReportParameters("SortColumn").Value = "SUM(importeCuota)"

        Dim lst3 As New List(Of Orden)
        ' Only "2" is tested by the binding handler; any other value, including "1", gives
        ' ascending order.
        lst3.Add(New Orden("1", "Ascendente"))
        lst3.Add(New Orden("2", "Descendente"))

        With Crosstab1.Report.ReportParameters("Criterio").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lst3
        End With
        Crosstab1.Report.ReportParameters("Criterio").Value = "1"


        With Crosstab1.Report.ReportParameters("Vendedor").AvailableValues
            .DisplayMember = "ApeyNom"
            .ValueMember = "id"
            ' Rows are collapsed by vendor id, so each vendor is listed once even when rows
            ' hold separate objects for the same id.
            .DataSource = (From d As Deuda In lstDeudores Select d.Vendedor).GroupBy(Function(v) v.id).Select(Function(g) g.First()).OrderBy(Function(Vendedor) Vendedor.ApeyNom).ToList
        End With

        With Crosstab1.Report.ReportParameters("Vendedor")
            ' Every seller present in the data is preselected, so the first render shows all rows.
            .Value = (From d As Deuda In lstDeudores Select d.Vendedor.id Distinct).ToArray
        End With

        '***************************************************************************************************************

        With Crosstab1.Report.ReportParameters("Convenio").AvailableValues
            .DisplayMember = "convenio"
            .ValueMember = "id"
            ' Key properties make Distinct compare by value, so each account description appears
            ' once; id and the shown text are the same string.
            .DataSource = (From d As Deuda In lstDeudores Select New With {Key .convenio = d.convenio, Key .id = d.convenio} Distinct).OrderBy(Function(a) a.convenio).ToList
        End With

        With Crosstab1.Report.ReportParameters("Convenio")
            .Value = (From d As Deuda In lstDeudores Select d.convenio Distinct).ToArray
        End With

        '***************************************************************************************************************

        With Crosstab1.Report.ReportParameters("Localidad").AvailableValues
            .DisplayMember = "localidad"
            .ValueMember = "id"
            ' The shown text is the locality name alone, while the table's localidad field also
            ' carries the province; the parameter value is the locality id.
            .DataSource = (From d As Deuda In lstDeudores Select New With {Key .localidad = d.Entidad.Localidad.nombre, Key .id = d.Entidad.localidad_id} Distinct).OrderBy(Function(a) a.localidad).ToList
        End With

        With Crosstab1.Report.ReportParameters("Localidad")
            ' All localities are preselected, as are the sellers and convenios.
            .Value = (From d As Deuda In lstDeudores Select d.Entidad.localidad_id Distinct).ToArray
        End With

        '**************************************************************************************************
        Dim lstBool As New List(Of FuncUtiles.datoBooleano)
        ' Yes/No options for parExpandir; the binding handler reads the chosen value with CBool.
        lstBool.Add(New FuncUtiles.datoBooleano(CType("True", Boolean), "Sí"))
        lstBool.Add(New FuncUtiles.datoBooleano(CType("False", Boolean), "No"))

        With Report.ReportParameters("parExpandir").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstBool
        End With


        ' Starts collapsed: the inner group is hidden and the toggle mark shows the collapsed
        ' state.
        Report.ReportParameters("parExpandir").Value = False
    End Sub

    ''' <summary>
    ''' One aggregated debt row from getConsulta, with lazily loaded related records.
    ''' </summary>
    Private Class Deuda
        Public Property procesoId_deLaFactura As Integer
        Public Property entidad_id As Integer
        Public Property vendedor_id As Integer
        Public Property convenio As String
        Public Property deuda As Decimal

        ''' <summary>
        ''' Lazy getter: on first read it creates an empty proceso and loads it only for a positive
        ''' id, so id 0 yields a blank object rather than Nothing. Each first read queries through
        ''' the session connection. Entidad and Vendedor follow the same pattern, but CargarDatos
        ''' assigns those from prefetched lists.
        ''' </summary>
        Public Property ProcesoDeLaFactura As proceso
            Get
                If _ProcesoDeLaFactura Is Nothing Then
                    _ProcesoDeLaFactura = New proceso
                    If procesoId_deLaFactura > 0 Then _ProcesoDeLaFactura.FillByproceso(procesoId_deLaFactura, ClsVariablesSesion.Instancia.getConn)
                End If
                Return _ProcesoDeLaFactura
            End Get
            Set(value As proceso)
                _ProcesoDeLaFactura = value
            End Set
        End Property
        Private _ProcesoDeLaFactura As proceso

        Public Property Entidad As entidad
            Get
                If _Entidad Is Nothing Then
                    _Entidad = New entidad
                    If entidad_id > 0 Then _Entidad.FillByEntidad(entidad_id, ClsVariablesSesion.Instancia.getConn)
                End If
                Return _Entidad
            End Get
            Set(value As entidad)
                _Entidad = value
            End Set
        End Property
        Private _Entidad As entidad

        Public Property Vendedor As entidad
            Get
                If _Vendedor Is Nothing Then
                    _Vendedor = New entidad
                    If vendedor_id > 0 Then _Vendedor.FillByEntidad(vendedor_id, ClsVariablesSesion.Instancia.getConn)
                End If
                Return _Vendedor
            End Get
            Set(value As entidad)
                _Vendedor = value
            End Set
        End Property
        Private _Vendedor As entidad

        ''' <summary>
        ''' Turns each DataTable row into a Deuda; an empty table leaves the list unchanged.
        ''' </summary>
        Private Shared Sub CargarLista(ByRef Dt As DataTable, ByRef Lista As List(Of Deuda))
            If Dt.Rows.Count > 0 Then
                For Each dr As DataRow In Dt.Rows
                    Dim O As New Deuda
                    O.CargarFila(dr, O)
                    Lista.Add(O)
                Next
            End If
        End Sub

        Public Sub New()
            Me.procesoId_deLaFactura = 0
            Me.entidad_id = 0
            Me.vendedor_id = 0
            Me.convenio = 0
            Me.deuda = 0
        End Sub


        ''' <summary>
        ''' Copies columns by the aliases used in getConsulta. A NULL becomes 0 for numbers and an
        ''' empty string for convenio, and values are converted implicitly to the property types.
        ''' </summary>
        Private Sub CargarFila(ByRef Fila As DataRow, ByRef O As Deuda)
            If Fila("procesoId_DeLaFactura") IsNot DBNull.Value Then O.procesoId_deLaFactura = Fila("procesoId_DeLaFactura") Else O.procesoId_deLaFactura = 0
            If Fila("entidad_id") IsNot DBNull.Value Then O.entidad_id = Fila("entidad_id") Else O.entidad_id = 0
            If Fila("vendedor_id") IsNot DBNull.Value Then O.vendedor_id = Fila("vendedor_id") Else O.vendedor_id = 0
            If Fila("convenio") IsNot DBNull.Value Then O.convenio = Fila("convenio") Else O.convenio = ""
            If Fila("deuda") IsNot DBNull.Value Then O.deuda = Fila("deuda") Else O.deuda = 0

        End Sub

        Public Shared Function FillList(ByRef _Conexion As MySql.Data.MySqlClient.MySqlConnection, mayorista As Boolean) As List(Of Deuda)
            Using _Comm As New MySql.Data.MySqlClient.MySqlCommand
                Dim L As New List(Of Deuda)
                _Comm.CommandText = getConsulta(mayorista, _Comm)
                _Comm.Connection = _Conexion
                Dim _Da As New MySql.Data.MySqlClient.MySqlDataAdapter(_Comm)
                Dim Dt As New DataTable
                _Da.Fill(Dt)
                CargarLista(Dt, L)
                Return L
            End Using
        End Function

        ''' <summary>
        ''' Builds the overdue-debt SQL. Ledger lines are grouped per customer and voucher, with
        ''' deuda as total debe minus total haber, the highest related invoice process id (0 when
        ''' there is none) and the highest invoice user id as seller. HAVING keeps only positive
        ''' balances.
        ''' </summary>
        Private Shared Function getConsulta(FiltrarMayorista As Boolean, _Comm As MySql.Data.MySqlClient.MySqlCommand) As String
            Dim _querysValues = ""

            ' The cutoff goes back MESES_CONSIDERA_MOROSO months (default 3) and then moves to day
            ' 1 of that month: on day 20 of month 7 with the default, only lines due before day 1
            ' of month 4 count.
            Dim fechaLimite = DateTime.Now.AddMonths(-CInt(modEntities.parametro.GetValor("MESES_CONSIDERA_MOROSO", 3, "Cantidad de meses que se considera un cliente como moroso en el estado de la factura")))

            fechaLimite = New DateTime(fechaLimite.Year, fechaLimite.Month, 1)
            Dim f_ = Format(fechaLimite, "yyyy/MM/dd")

            ' Subquery limiting the ledger to accounts used by 'CTA CTE' payment forms.
            Dim chequesUsados As String = "SELECT DISTINCT cuenta_id from forma_pago where tipo In ('CTA CTE')"
            _querysValues = "
SELECT MAX(IF(ISNULL(f.proceso_id), 0, f.proceso_id)) AS procesoId_DeLaFactura, l.entidad_id, MAX(f.usuario_id) as vendedor_id, sum(l.debe)-sum(l.haber) AS deuda, l.cuenta_id, c.descripcion AS convenio 
FROM libro_diario l 
LEFT JOIN factura f ON f.proceso_id=l.proceso_id 
JOIN cuenta c ON c.id=l.cuenta_id 
"

            ' For wholesale, the customer must belong to the configured category (default "8") or
            ' to a direct child of it, matched through padre_id.
            If FiltrarMayorista Then
                Dim idCategoriaMayorista = modEntities.parametro.GetValor("ID CATEGORIA MAYORISTA", "8", "Id de la categoria que corresponde a los mayoristas")
                _Comm.Parameters.AddWithValue("@idCategoriaMayorista", idCategoriaMayorista)
                _querysValues &= "JOIN cliente_cliente_cat ccc ON ccc.entidad_id=l.entidad_id 
JOIN cliente_categoria cc ON cc.id =ccc.cliente_categoria_id 
WHERE (cc.padre_id = @idCategoriaMayorista OR cc.id = @idCategoriaMayorista) 
AND l.vencimiento < """ & f_ & """" & vbNewLine
            Else
                _querysValues &= "WHERE l.vencimiento < """ & f_ & """" & vbNewLine
            End If
            ' Both branches end their WHERE line, so this AND continues the same condition.
            _querysValues &= "AND l.cuenta_id IN (" & chequesUsados & ") 
GROUP BY l.entidad_id, l.comprobante 
HAVING deuda > 0 " & vbNewLine


            Return _querysValues
        End Function
    End Class

End Class
