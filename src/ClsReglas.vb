' Builds Telerik Reporting parameters, filters and conditional-formatting rules from one shared
' rule set (regla_aplica). SetReglaAplica picks that rule set by name and AgregarCampo registers
' fields against it. After that, a report is wired one of two ways. CrearParReglas plus
' FormatearItem color items when the user turns a yes/no option on. CrearParametro instead adds a
' multi-value filter whose expressions call the Shared getReglaId while the report renders.
' CrearRegla and CrearFiltro turn each rule and its conditions into Telerik objects, and Option
' Compare Text makes the operator and type-name comparisons case-insensitive.
Option Compare Text

Public Class ClsReglas
    ''' <summary>
    ''' Shared, so every instance and the report-side getReglaId read whichever rule set was last
    ''' assigned.
    ''' </summary>
    Private Shared _ReglaAplica As modEntities.regla_aplica
    Private _ReglaFormateo As Telerik.Reporting.Drawing.FormattingRule

    ''' <summary>
    ''' Get never returns Nothing: an unset or Nothing value is replaced by a new empty
    ''' regla_aplica.
    ''' </summary>
    Public Shared Property ReglaAplica As modEntities.regla_aplica
        Get
            If _ReglaAplica Is Nothing Then
                _ReglaAplica = New modEntities.regla_aplica
            End If
            Return _ReglaAplica
        End Get
        Set(ByVal value As modEntities.regla_aplica)
            _ReglaAplica = value
        End Set
    End Property

    ''' <summary>
    ''' Same lazy pattern; CrearRegla assigns Nothing to force a fresh FormattingRule on the next
    ''' read.
    ''' </summary>
    Private Property ReglaFormateo As Telerik.Reporting.Drawing.FormattingRule
        Get
            If _ReglaFormateo Is Nothing Then
                _ReglaFormateo = New Telerik.Reporting.Drawing.FormattingRule
            End If
            Return _ReglaFormateo
        End Get
        Set(ByVal value As Telerik.Reporting.Drawing.FormattingRule)
            _ReglaFormateo = value
        End Set
    End Property


    ''' <summary>
    ''' Id/text pair used as the data source for parameter choices; the Object arguments are
    ''' converted implicitly, so True becomes -1 and False becomes 0.
    ''' </summary>
    Public Class Item
        Public Property id As Integer
        Public Property valor As String
        Public Sub New(ByVal _id As Object, ByVal _valor As Object)
            id = _id
            valor = _valor
        End Sub
    End Class
    ''' <summary>
    ''' If the resolved id is not in the cached list, Find yields Nothing and the property getter
    ''' then supplies an empty rule set.
    ''' </summary>
    Public Sub SetReglaAplica(ByVal nombre As String, Optional ByVal descripcion As String = "")

        Dim idReglaAplica As Integer = modEntities.regla_aplica.getReglaAplicaId(nombre, descripcion)
        ReglaAplica = modEntities.ClsEnumerados.Instancia.lstReglaAplica.Find(Function(x) x.id = idReglaAplica)

    End Sub
    ''' <summary>
    ''' Depends on ReglaAplica.id, so SetReglaAplica must be called first; the returned field id is
    ''' discarded.
    ''' </summary>
    Public Sub AgregarCampo(ByVal nombre As String, ByVal tipo As String, Optional ByVal descripcion As String = "")

        modEntities.regla_campo.getCampoId(nombre, tipo, ReglaAplica.id, descripcion)

    End Sub
    ''' <summary>
    ''' Adds the yes/no "parReglas" option; it uses the same name as CrearParametro, so a report
    ''' gets one or the other.
    ''' </summary>
    Public Sub CrearParReglas(ByVal rpt As Telerik.Reporting.Report)

        Dim Param As New Telerik.Reporting.ReportParameter
        Param.Name = "parReglas"
        Param.Type = Telerik.Reporting.ReportParameterType.[Boolean]
        Param.AutoRefresh = True
        Param.Text = "Colores"
        rpt.ReportParameters.Add(Param)

        Dim Items As New List(Of Item)
        Items.Add(New Item(True, "Sí"))
        Items.Add(New Item(False, "No"))

        With rpt.ReportParameters("parReglas").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = Items
        End With
        ' Defaults to off, and the option is shown only for an active rule set (positive id, not
        ' baja) with at least one rule.
        Param.Value = False
        Param.Visible = (ReglaAplica.id > 0) AndAlso (Not ReglaAplica.baja) AndAlso ReglaAplica.lstRegla.Count > 0

    End Sub
    ''' <summary>
    ''' Clears the first matching item's formatting before checking the option, so switching it off
    ''' removes earlier colors; needs the parameter from CrearParReglas to exist.
    ''' </summary>
    Public Sub FormatearItem(ByVal nombreItem As String, ByVal rpt As Telerik.Reporting.Report)

        Dim itm = rpt.Items.Find(nombreItem, True)
        If Not itm Is Nothing Then itm.First.ConditionalFormatting.Clear()
        If CType(rpt.ReportParameters("parReglas").Value, Boolean) Then
            ' Rules without conditions are skipped; each remaining rule becomes one colored
            ' FormattingRule.
            For Each regla In ReglaAplica.lstRegla.FindAll(Function(x) x.lstReglaCondicion.Count > 0)
                If Not itm Is Nothing Then itm.First.ConditionalFormatting.Add(CrearRegla(regla))
            Next
        End If

    End Sub
    ''' <summary>
    ''' Multi-value integer parameter listing every rule, all preselected so no rows are hidden at
    ''' first.
    ''' </summary>
    Public Function CrearParametro(ByVal rpt As Telerik.Reporting.Report, Optional ctb As Telerik.Reporting.Crosstab = Nothing) As Telerik.Reporting.ReportParameter

        Dim Param As New Telerik.Reporting.ReportParameter
        Param.Name = "parReglas"
        Param.Text = "Mostrar"
        Param.MultiValue = True
        Param.AutoRefresh = True
        Param.Visible = True
        Param.Type = Telerik.Reporting.ReportParameterType.[Integer]
        Dim Items As New List(Of Item)
        For Each regla In ReglaAplica.lstRegla
            Items.Add(New Item(regla.id, regla.texto))
        Next
        With Param.AvailableValues
            .ValueMember = "id"
            .DisplayMember = "valor"
            .DataSource = Items
        End With
        Param.Value = Items.Select(Function(x) x.id).ToArray
        rpt.ReportParameters.Add(Param)

        ' For a field "importe" the filter expression is =
        ' modReportes.ClsReglas.getReglaId("importe", importe), kept only if that id is among the
        ' selected values; rows matching no rule get 0.
        For Each campo In ReglaAplica.lstReglaCampo.FindAll(Function(x) x.lstReglaCondicion.Count > 0)
            Dim f As New Telerik.Reporting.Filter
            f.Expression = "= modReportes.ClsReglas.getReglaId(""" & campo.nombre & """, " & campo.nombre & ")"
            f.Operator = Telerik.Reporting.FilterOperator.In
            f.Value = "=Parameters." & Param.Name.ToString & ".Value"
            ' Filters go on the crosstab when one is given, otherwise on the report.
            If ctb Is Nothing Then rpt.Filters.Add(f) Else ctb.Filters.Add(f)
        Next

        Return Param

    End Function
    Public Function CrearRegla(ByVal Regla As modEntities.regla, Optional ByVal CrearParametroFiltro As Boolean = False) As Telerik.Reporting.Drawing.FormattingRule

        ' Resetting makes each returned rule a new object instead of accumulating filters on a
        ' shared one.
        ReglaFormateo = Nothing
        With ReglaFormateo
            .Style.BackgroundColor = modEstilos.ClsEstilo.getColor(Regla.color)
            For Each cond In Regla.lstReglaCondicion
                .Filters.Add(CrearFiltro(cond))
            Next
        End With
        Return ReglaFormateo

    End Function
    ''' <summary>
    ''' Builds one filter comparing a field with the condition's value.
    ''' </summary>
    Public Function CrearFiltro(ByVal ReglaCond As modEntities.regla_condicion) As Telerik.Reporting.Filter

        Dim f As New Telerik.Reporting.Filter
        f.Expression = "=" & ReglaCond.Regla_campo.nombre
        f.Operator = getOperador(ReglaCond.operador)
        Dim valor As String
        ' For types Numero and Logico, "3,5" becomes the expression "=3.5"; other types keep the
        ' raw text as a literal.
        valor = ReglaCond.valor.Replace(",", ".")
        f.Value = IIf(ReglaCond.Regla_campo.tipo = "Numero" Or ReglaCond.Regla_campo.tipo = "Logico", "=" & valor, ReglaCond.valor)
        ' For CONTIENE the value is wrapped as "%text%", using the original text with commas
        ' intact.
        If f.Operator = Telerik.Reporting.FilterOperator.Like Then f.Value = "%" & ReglaCond.valor & "%"

        Return f

    End Function
#Region "Funciones de acceso"
    ''' <summary>
    ''' Shared so report expressions can call it; returns the id of the first rule in list order
    ''' that the value satisfies, or 0 for a blank field, a Nothing value or no match.
    ''' </summary>
    Public Shared Function getReglaId(ByVal campo As String, ByVal valor As Object) As Integer

        If campo.Trim <> "" And Not valor Is Nothing Then
            If TypeOf (valor) Is String Then
                ' String values get the same comma-to-dot change as CrearFiltro so decimal text
                ' compares consistently.
                valor = CStr(valor).Replace(",", ".")
            End If
            For Each regla In ReglaAplica.lstRegla
                If regla.CampoCumpleRegla(campo, valor) Then
                    Return regla.id
                End If
            Next
        End If

        Return 0

    End Function
#End Region

#Region "Privadas"
    ''' <summary>
    ''' Unlisted operators fall through and return the enum's zero value.
    ''' </summary>
    Private Function getOperador(ByVal operador As String) As Telerik.Reporting.FilterOperator

        Select Case operador
            Case "<"
                Return Telerik.Reporting.FilterOperator.LessThan
            Case ">"
                Return Telerik.Reporting.FilterOperator.GreaterThan
            Case "<="
                Return Telerik.Reporting.FilterOperator.LessOrEqual
            Case ">="
                Return Telerik.Reporting.FilterOperator.GreaterOrEqual
            Case "="
                Return Telerik.Reporting.FilterOperator.Equal
            Case "<>"
                Return Telerik.Reporting.FilterOperator.NotEqual
            Case "CONTIENE"
                Return Telerik.Reporting.FilterOperator.Like

        End Select

    End Function
#End Region

End Class
