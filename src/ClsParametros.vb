' Builds Telerik report parameters and crosstab sortings from lists of grouping and sorting
' options. ClsParametroOrdenamiento keeps per-instance (id, nombre) columns; on the first Ordenar
' call it adds PARAMETRO_CRITERIO and PARAMETRO_ORDEN to the report, then rebuilds the sortings
' from their values. ClsParametros works from shared lists that the AgrupacionParametro and
' OrdenamientoParametro constructors fill by themselves. CargarParametros must run first to count
' the AgrupacionNivel levels and set available and default values, after which
' OrdenarSegunCriterio, getFila and getPivot read the chosen values back. Option Compare Text
' makes the = and <> string comparisons here case-insensitive, while Equals and Contains stay
' case-sensitive.
Option Compare Text

Imports Telerik.Reporting

Public Class ClsParametroOrdenamiento
    ''' <summary>
    ''' Serves as the data item for a parameter's AvailableValues, so the property names id and
    ''' nombre must match the DisplayMember and ValueMember strings set in Ordenar.
    ''' </summary>
    Private Class ParametroOrdenamiento
        Private _id As String
        Public Property id() As String
            Get
                Return _id
            End Get
            Set(ByVal value As String)
                _id = value
            End Set
        End Property

        Private _nombre As String
        Public Property nombre() As String
            Get
                Return _nombre
            End Get
            Set(ByVal value As String)
                _nombre = value
            End Set
        End Property
        Sub New(id As String, nombre As String)
            Me.id = id
            Me.nombre = nombre
        End Sub
    End Class

    ''' <summary>
    ''' Held per instance, and each New empties it; register columns on the instance that will
    ''' call Ordenar.
    ''' </summary>
    Private _lstParametroOrdenamiento As List(Of ParametroOrdenamiento)
    ''' <summary>
    ''' The getter creates an empty list when the field is Nothing, so callers never see Nothing
    ''' even after it is set to Nothing.
    ''' </summary>
    Private Property lstParametroOrdenamiento() As List(Of ParametroOrdenamiento)
        Get
            If _lstParametroOrdenamiento Is Nothing Then
                _lstParametroOrdenamiento = New List(Of ParametroOrdenamiento)
            End If
            Return _lstParametroOrdenamiento
        End Get
        Set(ByVal value As List(Of ParametroOrdenamiento))
            _lstParametroOrdenamiento = value
        End Set
    End Property

    Sub New()
        lstParametroOrdenamiento = New List(Of ParametroOrdenamiento)
    End Sub

    ''' <summary>
    ''' Registration order matters: the first column becomes the default criterion, and the first
    ''' one that is not selected becomes the secondary sort.
    ''' </summary>
    Public Sub CargarParametroOrdenamiento(id As String, nombre As String)
        lstParametroOrdenamiento.Add(New ParametroOrdenamiento(id, nombre))
    End Sub

    Public Sub Ordenar(ByRef Crosstab1 As Crosstab)
        ' The parameters are created only once per report; later calls reuse whatever values the
        ' user picked.
        If Not Crosstab1.Report.ReportParameters.Contains("PARAMETRO_CRITERIO") Then


            Dim ReportParameter1 As New ReportParameter
            ReportParameter1.AllowBlank = False
            ReportParameter1.AllowNull = False
            ReportParameter1.AutoRefresh = False
            With ReportParameter1
                .AvailableValues.DataSource = lstParametroOrdenamiento
                .AvailableValues.DisplayMember = "nombre"
                .AvailableValues.ValueMember = "id"
                .MultiValue = False
                .Name = "PARAMETRO_CRITERIO"
                .Text = "Ordenar por"
                .Visible = True
                ' First throws on an empty list, so at least one column must be registered before
                ' the first call.
                .Value = lstParametroOrdenamiento.First.id
            End With
            Crosstab1.Report.ReportParameters.Add(ReportParameter1)

            Dim lstAsendeEsce As New List(Of ParametroOrdenamiento)
            lstAsendeEsce.Add(New ParametroOrdenamiento("1", "Ascendente"))
            lstAsendeEsce.Add(New ParametroOrdenamiento("2", "Descendente"))
            Dim ReportParameter2 As New ReportParameter
            ReportParameter2.AllowBlank = False
            ReportParameter2.AllowNull = False
            ReportParameter2.AutoRefresh = False
            With ReportParameter2
                .AvailableValues.DataSource = lstAsendeEsce
                .AvailableValues.DisplayMember = "nombre"
                .AvailableValues.ValueMember = "id"
                .MultiValue = False
                .Name = "PARAMETRO_ORDEN"
                .Text = "Criterio"
                .Visible = True
                .Value = "1"
            End With
            Crosstab1.Report.ReportParameters.Add(ReportParameter2)
        End If


        ' Sortings are rebuilt from scratch on each call, so repeated calls do not stack duplicate
        ' sorts.
        Crosstab1.Sortings.Clear()

        If Crosstab1.Report.ReportParameters.Count > 0 Then
            ' Any PARAMETRO_ORDEN value other than "2" falls back to ascending.
            If Crosstab1.Report.ReportParameters.Item("PARAMETRO_ORDEN").Value = "2" Then
                Crosstab1.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=" & Crosstab1.Report.ReportParameters.Item("PARAMETRO_CRITERIO").Value, Telerik.Reporting.SortDirection.Desc)})
            Else
                Crosstab1.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=" & Crosstab1.Report.ReportParameters.Item("PARAMETRO_CRITERIO").Value, Telerik.Reporting.SortDirection.Asc)})
            End If
        End If

        ' Adds an ascending tie-breaker on the first registered column other than the chosen one.
        ' For example, with columns A, B and C and criterion B, the sorts are =B in the chosen
        ' direction, then =A ascending.
        If lstParametroOrdenamiento.Count > 1 Then
            Dim campo = Crosstab1.Report.ReportParameters.Item("PARAMETRO_CRITERIO").Value
            Dim ordenar = lstParametroOrdenamiento.Where(Function(po) po.id <> campo).First

            Crosstab1.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("= " & ordenar.id, Telerik.Reporting.SortDirection.Asc)})
        End If
    End Sub
End Class



Public Class ClsParametros
    ''' <summary>
    ''' One grouping option. NivelPorDefecto is the level it is preselected for, and only values
    ''' above 0 make it selectable in CargarParametros.
    ''' </summary>
    Public Class AgrupacionParametro
        Private _titleParameter As String
        Public Property titleParameter() As String
            Get
                Return _titleParameter
            End Get
            Set(ByVal value As String)
                _titleParameter = value
            End Set
        End Property

        Private _valueParameter As String
        Public Property valueParameter() As String
            Get
                Return _valueParameter
            End Get
            Set(ByVal value As String)
                _valueParameter = value
            End Set
        End Property

        Private _valueData As String
        Public Property valueData() As String
            Get
                Return _valueData
            End Get
            Set(ByVal value As String)
                _valueData = value
            End Set
        End Property

        Private _titleData As String
        Public Property titleData() As String
            Get
                Return _titleData
            End Get
            Set(ByVal value As String)
                _titleData = value
            End Set
        End Property


        Private _NivelPorDefecto As Integer
        Public Property NivelPorDefecto() As Integer
            Get
                Return _NivelPorDefecto
            End Get
            Set(ByVal value As Integer)
                _NivelPorDefecto = value
            End Set
        End Property

        Sub New()
            titleParameter = ""
            valueParameter = ""
            valueData = ""
            titleData = ""
            ' Assigning Nothing to an Integer stores 0, so this instance is not selectable as a
            ' grouping.
            NivelPorDefecto = Nothing
        End Sub

        Sub New(ByVal titleParameter As String, valueParameter As String, ByVal valueData As String, ByVal titleData As String, ByVal NivelPorDefecto As Integer)
            Me.titleParameter = titleParameter
            Me.valueParameter = valueParameter
            Me.valueData = valueData
            Me.titleData = titleData
            Me.NivelPorDefecto = NivelPorDefecto
            ' Self-registers in the shared list, so every instance made with this constructor
            ' becomes visible to all ClsParametros instances. The parameterless constructor does
            ' not register.
            lstAgrupacionParametros.Add(Me)
        End Sub

    End Class

    Private Const AGRUPACION As String = "AgrupacionNivel"

    ''' <summary>
    ''' Shared across all instances, so options registered by one report are seen by every other
    ''' report in the same process.
    ''' </summary>
    Private Shared lstAgrupacionParametros As New List(Of AgrupacionParametro)

    Public Class OrdenamientoParametro
        Private _id As String
        Public Property id() As String
            Get
                Return _id
            End Get
            Set(ByVal value As String)
                _id = value
            End Set
        End Property

        Private _valor As String
        Public Property valor() As String
            Get
                Return _valor
            End Get
            Set(ByVal value As String)
                _valor = value
            End Set
        End Property

        'Indica prioridad para ordenamiento por defecto.
        Private _prioridadPorDefecto As Integer
        Public Property prioridadPorDefecto() As Integer
            Get
                Return _prioridadPorDefecto
            End Get
            Set(ByVal value As Integer)
                _prioridadPorDefecto = value
            End Set
        End Property

        ''' <summary>
        ''' The parameters are untyped and bind as Object. Only entries with a priority above 0
        ''' self-register as sortable columns, which is why the Ascendente/Descendente items built
        ''' with 0 stay out of the list.
        ''' </summary>
        Public Sub New(ByVal id, ByVal valor, ByVal prioridadPorDefecto)
            Me.id = id
            Me.valor = valor
            Me.prioridadPorDefecto = prioridadPorDefecto

            If prioridadPorDefecto > 0 Then
                lstOrdenamientoParametro.Add(Me)
            End If
        End Sub
    End Class

    Private Shared lstOrdenamientoParametro As New List(Of OrdenamientoParametro)
    ''' <summary>
    ''' Set by CargarParametros and read by OrdenarSegunCriterio and getPivot. Because it is shared,
    ''' the last CargarParametros call fixes the level count for every instance.
    ''' </summary>
    Private Shared NivelesDeAgrupacion As Integer = 0
    Public Function getFila(ByVal Nivel As Integer, Parametros As ReportParameterCollection) As String
        Dim agrupacion As New AgrupacionParametro
        ' The selected level value must match a registered valueParameter, because Find returns
        ' Nothing when nothing matches and the next line reads titleData from the result.
        agrupacion = lstAgrupacionParametros.Find(Function(x) x.valueParameter = Parametros.Item(ClsParametros.AGRUPACION & Nivel).Value)

        Dim nombreFila As String = ""
        ' With titleData "Zona" and valueData "Fields.Zona", the result is ="Zona: " +
        ' Fields.Zona, a report expression that prefixes each row with its label. Without a title
        ' it is just = Fields.Zona.
        If agrupacion.titleData.Length > 0 Then
            nombreFila = "=""" & agrupacion.titleData & ": "" + " & agrupacion.valueData
        Else
            nombreFila = "= " & agrupacion.valueData
        End If

        Return nombreFila
    End Function

    ''' <summary>
    ''' Groupings not chosen at any level; getPivot refills this list on each call.
    ''' </summary>
    Private lstColumnasUsadas As List(Of AgrupacionParametro)

    Public Sub OrdenarSegunCriterio(ByRef Crosstab1 As Crosstab)

        Crosstab1.Sortings.Clear()

        For i = 1 To NivelesDeAgrupacion
            ' Levels set to "idNinguna" add no sort, so they do not affect ordering.
            If Crosstab1.Report.ReportParameters.Item(AGRUPACION & i).Value <> "idNinguna" Then
                Dim valorAgrupacion = Crosstab1.Report.ReportParameters.Item(AGRUPACION & i).Value
                ' Group levels are sorted first and always ascending, ahead of the user-selected
                ' column, so rows stay clustered by group.
                Crosstab1.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=" & lstAgrupacionParametros.Find(Function(x) x.valueParameter = valorAgrupacion).valueData, Telerik.Reporting.SortDirection.Asc)})
            End If

        Next


        Dim columnaOrden As String = ""
        columnaOrden = (Crosstab1.Report.ReportParameters.Item("SortColumn").Value)

        If Crosstab1.Report.ReportParameters.Item("Criterio").Value = "2" Then
            Crosstab1.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=" & columnaOrden, Telerik.Reporting.SortDirection.Desc)})
        Else
            Crosstab1.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=" & columnaOrden, Telerik.Reporting.SortDirection.Asc)})
        End If

        ' The remaining sortable columns follow in registration order, not by priority, and they
        ' use the same direction as Criterio. For example, with level 1 on Zona, SortColumn
        ' Ventas, Criterio "2" and columns Ventas and Cantidad, the result is Zona ascending,
        ' Ventas descending, Cantidad descending.
        For Each ordnamientoParametro In lstOrdenamientoParametro.FindAll(Function(x) x.id <> columnaOrden)
            If Crosstab1.Report.ReportParameters.Item("Criterio").Value = "2" Then
                Crosstab1.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=" & ordnamientoParametro.id, Telerik.Reporting.SortDirection.Desc)})
            Else
                Crosstab1.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Telerik.Reporting.Sorting("=" & ordnamientoParametro.id, Telerik.Reporting.SortDirection.Asc)})
            End If
        Next

    End Sub
    Public Sub getPivot(ByVal Parametros As ReportParameterCollection, ByRef tbxColumna As Telerik.Reporting.TextBox, ByRef tbxColumnaTitulo As Telerik.Reporting.TextBox, ByVal NivelColumna As Integer)
        Dim lstJerarquiaColumnas As New List(Of AgrupacionParametro)
        For n = 1 To NivelesDeAgrupacion
            Dim Jeraquia = New AgrupacionParametro
            ' Each level's selected value must match a registered grouping; a Nothing entry here
            ' would fail in the lookup that follows.
            Jeraquia = lstAgrupacionParametros.Find(Function(x) x.valueParameter = Parametros.Item(AGRUPACION & n).Value)
            lstJerarquiaColumnas.Add(Jeraquia)
        Next
        ' Keeps the registered groupings, in order, whose valueParameter was not picked at any
        ' level.
        lstColumnasUsadas = lstAgrupacionParametros.FindAll(Function(x) lstJerarquiaColumnas.Find(Function(y) y.valueParameter = x.valueParameter) Is Nothing)

        ' Both textboxes stay empty when no eligible grouping is found at or after the requested
        ' position.
        tbxColumna.Value = ""
        tbxColumnaTitulo.Value = ""
        Dim i As Integer = 0
        For Each columna In lstColumnasUsadas
            If columna.valueParameter.Equals("idNinguna") = False Then
                If columna.NivelPorDefecto > 0 Then
                    If i >= (NivelColumna - 1) Then
                        ' Takes the first eligible entry at or after NivelColumna-1.
                        tbxColumna.Value = "= " & columna.valueData
                        tbxColumnaTitulo.Value = columna.titleData
                        Exit For
                    End If
                End If
            End If
            ' The counter also advances past Ninguna and non-selectable entries, so NivelColumna
            ' counts positions in lstColumnasUsadas, not eligible items. For example, with
            ' remaining B, C and Ninguna and NivelColumna 2, B at index 0 is skipped and C at
            ' index 1 is used.
            i += 1
        Next
    End Sub

    Sub New()
        lstColumnasUsadas = New List(Of AgrupacionParametro)
    End Sub

    Public Sub CargarParametros(ByRef Crosstab1 As Crosstab)
        ' Reset so that repeated loads recount the levels instead of adding to the previous total.
        NivelesDeAgrupacion = 0

        ' Removing the old Ninguna before adding a new one keeps a single entry across repeated
        ' calls.
        lstAgrupacionParametros.RemoveAll(Function(x) x.valueParameter = "idNinguna")
        ' The constructor registers this entry. Its default level is one past the other groupings,
        ' so with three groupings it becomes the default for level 4, and since that value is
        ' above 0 it is also selectable at every level.
        Dim Ninguna As New AgrupacionParametro("Ninguna", "idNinguna", "Ninguna", "", lstAgrupacionParametros.Count + 1)

        For Each Parameter As ReportParameter In Crosstab1.Report.ReportParameters
            ' Contains is an ordinal match, so any parameter whose name includes AgrupacionNivel
            ' counts. The loop below expects these names to run AgrupacionNivel1 through
            ' AgrupacionNivelN without gaps.
            If Parameter.Name.Contains(AGRUPACION) Then
                NivelesDeAgrupacion += 1
            End If
        Next

        For i = 1 To NivelesDeAgrupacion
            With Crosstab1.Report.ReportParameters(AGRUPACION & i).AvailableValues
                .DisplayMember = "titleParameter"
                .ValueMember = "valueParameter"

                .DataSource = lstAgrupacionParametros.FindAll(Function(x) x.NivelPorDefecto > 0)
            End With

            ' Each level needs a grouping whose NivelPorDefecto equals that level; otherwise Find
            ' returns Nothing and reading valueParameter fails.
            Crosstab1.Report.ReportParameters(AGRUPACION & i).Value = lstAgrupacionParametros.Find(Function(x) x.NivelPorDefecto = i).valueParameter
        Next

        With Crosstab1.Report.ReportParameters("SortColumn").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"

            .DataSource = lstOrdenamientoParametro
        End With

        ' The entry with the lowest priority number is the default column, and First throws if no
        ' sortable column is registered.
        Crosstab1.Report.ReportParameters("SortColumn").Value = lstOrdenamientoParametro.OrderBy(Function(x) x.prioridadPorDefecto).First.id

        Dim lstAsendeEsce As New List(Of OrdenamientoParametro)
        lstAsendeEsce.Add(New OrdenamientoParametro("1", "Ascendente", 0))
        lstAsendeEsce.Add(New OrdenamientoParametro("2", "Descendente", 0))

        With Crosstab1.Report.ReportParameters("Criterio").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"

            .DataSource = lstAsendeEsce
        End With

        ' "1" means ascending. OrdenarSegunCriterio treats only "2" as descending.
        Crosstab1.Report.ReportParameters("Criterio").Value = "1"

    End Sub

End Class
