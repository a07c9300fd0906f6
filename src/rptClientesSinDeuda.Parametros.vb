' Builds the report's parameter lists and holds the in-memory helpers used to filter, sort, group
' and label rows, plus a progress window. CargarParametros fills fixed choices and derives vendor,
' convenio and locality choices from lstFilas, so lstFilas must be loaded first. It also wires an
' ObjectDataSource over ProveedorBloques whose arguments read the four filter parameters.
' FiltrarFilas turns multi-value parameters into string sets through ValoresDe. The progress
' methods share Frm, Pro and lbl, and IniciarBarraDeProgresoProcesando must run first because it
' is the only one that creates Frm.
Option Compare Text
Imports modEntities
Imports modFunciones
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rptClientesSinDeuda
    Inherits Telerik.Reporting.Report

    ' || FILTRADO EN MEMORIA
    Private Shared Function FiltrarFilas(filas As List(Of FilaReporte), vendedor As Object, convenio As Object, localidad As Object, ptoVta As Object) As IEnumerable(Of FilaReporte)

        ' A single value, an array or Nothing is accepted; Nothing yields an empty set, which
        ' turns that filter off below.
        Dim dVendedores = ValoresDe(vendedor)
        Dim dConvenios = ValoresDe(convenio)
        Dim dLocalidades = ValoresDe(localidad)
        Dim dPtosVta = ValoresDe(ptoVta)

        ' The four sets are built once, outside the lambda, so each row costs only hash lookups.
        ' An empty set means that filter is off. A non-empty convenio filter drops rows with no
        ' convenio, and a non-empty point-of-sale filter drops rows whose pto_vta_id is 0 or less,
        ' even when every listed value is selected. Ids are compared as strings, so parameter
        ' values must stringify the same way as the row fields.
        Return filas.Where(Function(r)
                               Dim okVendedor = (dVendedores.Count = 0) OrElse
                                        dVendedores.Contains(r.idVendedor.ToString())
                               ' The convenio filter matches on the convenio text itself rather
                               ' than an id, because the Convenio parameter uses the text as its
                               ' value.
                               Dim okConvenio = (dConvenios.Count = 0) OrElse
                                        (Not String.IsNullOrEmpty(r.convenio) AndAlso
                                         dConvenios.Contains(r.convenio))
                               Dim okLocalidad = (dLocalidades.Count = 0) OrElse
                                        dLocalidades.Contains(r.idLocalidad.ToString())
                               Dim okPtoVta = (dPtosVta.Count = 0) OrElse
                                      (r.pto_vta_id > 0 AndAlso
                                       dPtosVta.Contains(r.pto_vta_id.ToString()))
                               Return okVendedor AndAlso okConvenio AndAlso okLocalidad AndAlso okPtoVta
                           End Function)
    End Function
    ''' <summary>
    ''' Returns a key selector for OrderBy. Any unknown column, including "fechaVencimiento", falls
    ''' to the Else branch. Under Option Compare Text the cases match without regard to case. A null
    ''' folio or cliente becomes "", so those rows sort together with empty values.
    ''' </summary>
    Private Shared Function ClaveOrden(columna As String) As Func(Of FilaReporte, IComparable)
        Select Case columna
            Case "fechaVenta" : Return Function(r) r.fechaVenta
            Case "fechaLiquidacion" : Return Function(r) r.fechaLiquidacion
            Case "importeTotal" : Return Function(r) r.importeTotal
            Case "importeCuota" : Return Function(r) r.importeCuota
            Case "folio" : Return Function(r) If(r.folio, "")
            Case "cliente" : Return Function(r) If(r.cliente, "")
            Case Else : Return Function(r) r.fechaVencimiento
        End Select
    End Function
    ''' <summary>
    ''' Any value not listed, such as "idNinguna", returns the constant "1", which puts every row
    ''' into one group.
    ''' </summary>
    Private Shared Function ClaveAgrupacion(r As FilaReporte, agrupacion As String) As String
        Select Case agrupacion
            Case "idVendedor" : Return r.idVendedor.ToString()
            Case "idLocalidad" : Return r.idLocalidad.ToString()
            Case "idConvenio" : Return r.idConvenio
            Case Else : Return "1"
        End Select
    End Function
    ''' <summary>
    ''' With no grouping the header text is empty, so the single group shows no label.
    ''' </summary>
    Private Shared Function TextoAgrupacion(r As FilaReporte, agrupacion As String) As String
        Select Case agrupacion
            Case "idVendedor" : Return "Vendedor: " & r.vendedor
            Case "idLocalidad" : Return "Localidad: " & r.localidad
            Case "idConvenio" : Return "Convenio: " & r.convenio
            Case Else : Return ""
        End Select
    End Function
    ''' <summary>
    ''' Capitalises only the first character, so "vendedor" becomes "Vendedor". In VB, Nothing
    ''' compares equal to "", so a null campo also returns "" and never reaches campo(0).
    ''' </summary>
    Private Shared Function TituloCampo(campo As String) As String
        If campo = "" Then Return "" Else Return Char.ToUpper(campo(0)) & campo.Substring(1)
    End Function
    ''' <summary>
    ''' Only vendedor, localidad and convenio are known; any other field name yields an empty
    ''' string.
    ''' </summary>
    Private Shared Function ValorCampo(r As FilaReporte, campo As String) As String
        Select Case campo
            Case "vendedor" : Return r.vendedor
            Case "localidad" : Return r.localidad
            Case "convenio" : Return r.convenio
            Case Else : Return ""
        End Select
    End Function
    ''' <summary>
    ''' A parameter with no value is returned as "" so callers need no null check.
    ''' </summary>
    Private Shared Function ValorParametro(rep As Processing.Report, nombre As String) As String
        Dim v As Object = rep.Parameters(nombre).Value
        Return If(v Is Nothing, "", v.ToString())
    End Function
    '|| VALORES MULTIVALOR → HASHSET
    Private Shared Function ValoresDe(valor As Object) As HashSet(Of String)
        Dim conj As New HashSet(Of String)()
        If TypeOf valor Is System.Collections.IEnumerable AndAlso Not TypeOf valor Is String Then
            For Each v In CType(valor, System.Collections.IEnumerable)
                If Not v Is Nothing Then conj.Add(v.ToString())
            Next
        ElseIf Not valor Is Nothing Then
            conj.Add(valor.ToString())
        End If
        Return conj
    End Function
    ''' <summary>
    ''' Restarts sw so the next step is timed from zero.
    ''' </summary>
    Private Sub Medir(sw As System.Diagnostics.Stopwatch, paso As String)
        sw.Restart()
    End Sub
    ''' <summary>
    ''' Frm, Pro and lbl are obtained from FuncUtiles.FormularioProgreso. The bar's range is PASOS,
    ''' so the label starts at step 1 and 0%.
    ''' </summary>
    Private Sub IniciarBarraDeProgresoProcesando(maximoValor As Integer)
        Frm = FuncUtiles.FormularioProgreso(Pro, lbl)
        Pro.Value = 0
        Pro.Maximum = PASOS
        lbl.Text = "Procesando (Paso " & 1 & " de " & PASOS & " )... " & _
                                    Math.Round((Pro.Value * 100) / Pro.Maximum).ToString & "%"
        Frm.Show()
        Frm.Refresh()
    End Sub
    ''' <summary>
    ''' Reuses the existing Frm and sets the range to the number of items to load.
    ''' </summary>
    Private Sub IniciarBarraDeProgresoCargando(maximoValor As Integer)
        Pro.Value = 0
        Pro.Maximum = maximoValor
        lbl.Text = "Cargando... " & _
                                    Math.Round((Pro.Value * 100) / Pro.Maximum).ToString & "%"
        Frm.Refresh()
    End Sub
    Private Sub IncrementarBarraDeProgresoProcesando(paso As Integer)
        ' Steps above PASOS are clamped to Maximum, but the label still shows the step as passed.
        If paso >= PASOS Then
            Pro.Value = PASOS
        Else
            Pro.Value = paso
        End If
        Pro.Refresh()
        lbl.Text = "Procesando(Paso " & paso & " de " & PASOS & " ).. "
        Frm.Refresh()
    End Sub
    ''' <summary>
    ''' Math.Min keeps Value inside the range: with Maximum 100, Value 95 and cantidad 10, Value
    ''' becomes 100 and the label shows 100%. The / operator gives a Double, so 1 of 3 shows
    ''' Math.Round(33.33) = 33.
    ''' </summary>
    Private Sub IncrementarBarraDeProgresoCargando(cantidad As Integer)
        Pro.Value = Math.Min(Pro.Value + cantidad, Pro.Maximum)
        lbl.Text = "Cargando.. " & _
        Math.Round((Pro.Value * 100) / Pro.Maximum).ToString & "%"
        Frm.Refresh()
    End Sub
    ''' <summary>
    ''' Advances one step without clamping and shows the percentage of Maximum.
    ''' </summary>
    Private Sub IncrementarBarraDeProgresoProcesando()
        Pro.Value += 1
        Pro.Refresh()
        lbl.Text = "Cargando.. " & _
        Math.Round((Pro.Value * 100) / Pro.Maximum).ToString & "%"
        Frm.Refresh()
    End Sub
    ''' <summary>
    ''' Uses Add on the shared agrupacion lists, so each call appends the four choices again.
    ''' </summary>
    Private Sub CargarParametros()
        'PARÁMETRO AGRUPACION 1
        lstAgrupacion1.Add(New Orden("idVendedor", "Vendedor"))
        lstAgrupacion1.Add(New Orden("idLocalidad", "Localidad"))
        lstAgrupacion1.Add(New Orden("idConvenio", "Convenio"))
        lstAgrupacion1.Add(New Orden("idNinguna", "Ninguna"))

        With Me.ReportParameters("Agrupacion1").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            ' OrderBy sorts the choices by their display text, so the order of the Add calls does
            ' not matter.
            .DataSource = lstAgrupacion1.OrderBy(Function(x) x.valor)
        End With
        Me.ReportParameters("Agrupacion1").Value = "idVendedor"
        'PARÁMETRO PUNTO DE VENTA
        ''CARGANDO LISTA DE PUNTOS DE VENTA'' (no esta filtrado en el select por en convenio ni localidades)
        Dim lstPtoVta As New List(Of pto_vta)
        Dim displayMember As String = ""
        ' In multi-company mode every point of sale not marked v_Baja is listed and labelled with
        ' its company; otherwise only the branch list is used.
        If cfg_Configuracion.Param_MULTIEMPRESA_COMBINA_SUCURSALES Then
            lstPtoVta = ClsEnumerados.Instancia.lstPtoVta.Where(Function(x) x.v_Baja = False).ToList()
            displayMember = "vDescripcionNroEmpresa"
        Else
            lstPtoVta = ClsEnumerados.Instancia.lstPtoVtaSucursal
            displayMember = "vDescripcionNro"
        End If

        ' Reassigning to a new sorted list leaves the shared list from ClsEnumerados in its
        ' original order.
        lstPtoVta = lstPtoVta.OrderBy(Function(x) x.vDescripcionNro).ToList()

        With Me.ReportParameters("parPtoVta").AvailableValues
            .DisplayMember = displayMember
            .ValueMember = "id"
            .DataSource = lstPtoVta
        End With
        ' Every listed point of sale starts selected.
        Me.ReportParameters("parPtoVta").Value = lstPtoVta.Select(Function(p) p.id).ToArray()
        'PARÁMETRO AGRUPACION 2
        lstAgrupacion2.Add(New Orden("idVendedor", "Vendedor"))
        lstAgrupacion2.Add(New Orden("idLocalidad", "Localidad"))
        lstAgrupacion2.Add(New Orden("idConvenio", "Convenio"))
        lstAgrupacion2.Add(New Orden("idNinguna", "Ninguna"))

        With Me.ReportParameters("Agrupacion2").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstAgrupacion2.OrderBy(Function(x) x.valor)
        End With
        Me.ReportParameters("Agrupacion2").Value = "idLocalidad"
        'PARÁMETRO ORDEN
        Dim lstOrdenCampo As List(Of Orden) = New List(Of Orden)

        lstOrdenCampo.Add(New Orden("fechaVenta", "Venta"))
        lstOrdenCampo.Add(New Orden("fechaVencimiento", "Ultima Cuota"))
        lstOrdenCampo.Add(New Orden("fechaLiquidacion", "Liquidación"))
        lstOrdenCampo.Add(New Orden("importeTotal", "Importe Total"))
        lstOrdenCampo.Add(New Orden("importeCuota", "Importe Cuota"))
        lstOrdenCampo.Add(New Orden("folio", "Folio"))
        lstOrdenCampo.Add(New Orden("cliente", "Cliente"))

        With Me.ReportParameters("SortColumn").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstOrdenCampo
        End With
        ' The default "fechaVencimiento", shown as "Ultima Cuota", is the key that ClaveOrden's
        ' Else branch returns.
        Me.ReportParameters("SortColumn").Value = "fechaVencimiento"
        'PARÁMETRO CRITERIO
        Dim lstCriterios As List(Of Orden) = New List(Of Orden)

        ' The ids are strings: "1" means ascending and "2" descending.
        lstCriterios.Add(New Orden("1", "Ascendente"))
        lstCriterios.Add(New Orden("2", "Descendente"))

        With Me.ReportParameters("Criterio").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstCriterios
        End With
        Me.ReportParameters("Criterio").Value = "1"
        'VENDEDORES
        With Me.ReportParameters("Vendedor").AvailableValues
            .DisplayMember = "ApeyNom"
            .ValueMember = "id"
            .DataSource = (From r In lstFilas
                           Select ApeyNom = r.usuarioApeyNom, id = r.idVendedor
                           Distinct).OrderBy(Function(a) a.ApeyNom).ToList()
        End With
        ' Every vendor id present in lstFilas starts selected, so no vendor is excluded at first.
        Me.ReportParameters("Vendedor").Value = (From r In lstFilas
                                                 Select r.idVendedor
                                                 Distinct).ToArray()
        'CONVENIOS
        With Me.ReportParameters("Convenio").AvailableValues
            .DisplayMember = "convenio"
            .ValueMember = "id"
            ' The value and the display are both the convenio text, which FiltrarFilas compares
            ' against r.convenio.
            .DataSource = (From r In lstFilas
                           Select convenio = r.convenio, id = r.convenio
                           Distinct).OrderBy(Function(a) a.convenio).ToList()
        End With
        Me.ReportParameters("Convenio").Value = (From r In lstFilas
                                                 Select r.convenio
                                                 Distinct).ToArray()
        'LOCALIDADES
        With Me.ReportParameters("Localidad").AvailableValues
            .DisplayMember = "localidad"
            .ValueMember = "id"
            ' The display comes from localidadNombre while the value is idLocalidad, which
            ' FiltrarFilas compares as a string.
            .DataSource = (From r In lstFilas
                           Select localidad = r.localidadNombre, id = r.idLocalidad
                           Distinct).OrderBy(Function(a) a.localidad).ToList()
        End With
        Me.ReportParameters("Localidad").Value = (From r In lstFilas
                                                  Select r.idLocalidad
                                                  Distinct).ToArray()
        'PROVEEDOR BLOQUES
        Dim proveedor As ObjectDataSource = New ObjectDataSource()
        ' ProveedorBloques receives the same lstFilas. DataMember "Bloques" names the member the
        ' data source reads, and each parameter expression passes in the current value of one
        ' filter parameter.
        proveedor.DataSource = New ProveedorBloques(lstFilas)
        proveedor.DataMember = "Bloques"

        proveedor.Parameters.Add(New ObjectDataSourceParameter(
                             "vendedores", GetType(Object), "=Parameters.Vendedor.Value"))
        proveedor.Parameters.Add(New ObjectDataSourceParameter(
                             "convenios", GetType(Object), "=Parameters.Convenio.Value"))
        proveedor.Parameters.Add(New ObjectDataSourceParameter(
                             "localidades", GetType(Object), "=Parameters.Localidad.Value"))
        proveedor.Parameters.Add(New ObjectDataSourceParameter(
                             "ptosVta", GetType(Object), "=Parameters.parPtoVta.Value"))

        With Me.ReportParameters("parBloque").AvailableValues
            .DisplayMember = "texto"
            .ValueMember = "numero"
            .DataSource = proveedor
        End With
        ' The first block starts selected.
        Me.ReportParameters("parBloque").Value = 1
    End Sub
    Partial Public Class ProveedorBloques
        ''' <summary>
        ''' Holds the caller's list reference and does not copy it.
        ''' </summary>
        Private ReadOnly filas As List(Of FilaReporte)

        Public Sub New(filas As List(Of FilaReporte))
            Me.filas = filas
        End Sub

    End Class
End Class
