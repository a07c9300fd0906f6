Imports System.Text
Imports System.Windows.Forms
Imports modEntities
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing

Partial Public Class rptProductoServiciosTrabajos
    Inherits Telerik.Reporting.Report

    '''---------------------------------------------------------------------------
    ''' Utilidades auxiliares para el generador optimizado de datos.
    '''---------------------------------------------------------------------------

    ''' <summary>
    ''' Cantidad maxima de ids que se cargan en cada lote.
    ''' </summary>
    Private Const TAMANIO_LOTE As Integer = 2000

    Private Shared Function CargarPorLotes(Of T)(ByVal ids As IEnumerable(Of Integer), ByVal cargar As Func(Of List(Of Integer), List(Of T))) As List(Of T)
        Dim resultado As New List(Of T)()
        ' Duplicate ids are collapsed so each id is loaded once. An empty input makes no calls and
        ' returns an empty list. Sorting makes the batch contents repeatable.
        Dim lista = ids.Distinct().OrderBy(Function(x) x).ToList()
        For inicio As Integer = 0 To lista.Count - 1 Step TAMANIO_LOTE
            ' Each batch holds at most TAMANIO_LOTE ids. For example, 4500 ids load as 2000, 2000
            ' and 500; Math.Min keeps the last range inside the list.
            resultado.AddRange(cargar.Invoke(lista.GetRange(inicio, Math.Min(TAMANIO_LOTE, lista.Count - inicio))))
        Next
        Return resultado
    End Function

    Private Shared Function PrimeroPorId(Of T)(ByVal lista As List(Of T), ByVal getId As Func(Of T, Integer)) As Dictionary(Of Integer, T)
        Dim resultado As New Dictionary(Of Integer, T)()
        For Each item In lista
            ' Only the first item for each id is kept, and later duplicates are ignored. Without
            ' the check, Add would throw on a repeated id.
            If Not resultado.ContainsKey(getId(item)) Then
                resultado.Add(getId(item), item)
            End If
        Next
        Return resultado
    End Function

    ''' <summary>
    ''' Si el usuario no modifico los datos, reemplaza en el codigo los filtros establecidos en el
    ''' reporte con parametros por filtros codificados para agilizar la generacion del reporte.
    ''' Se guarda un booleano para no verificar lo mismo todo el tiempo.
    ''' </summary>
    Private Sub PasarFiltrosACodigo()
        Dim slugFiltros As Dictionary(Of String, String)

        If Not _filtrosEnCodigo Then
            slugFiltros = New Dictionary(Of String, String) From {
                {"=rubro_id", "=Parameters.parRubro.Value"},
                {"=marca_id", "=Parameters.parMarca.Value"},
                {"=usuario_id", "=Parameters.parVendedor.Value"},
                {"=id", "=Parameters.parConceptos.Value"}
            }

            Dim _filterList = ctbProductoVenta.Filters.Cast(Of Telerik.Reporting.Filter).ToList()
            Dim filtrosProductoCrosstab = _filterList.FindAll(Function(filter) slugFiltros.ContainsKey(filter.Left) AndAlso slugFiltros(filter.Left) = filter.Right)

            'Si el count de filtros es el mismo que el de filtrosProductoCrosstab quiere decir que no me agregaron filtros posteriormente y puedo correr el reporte normalmente
            If filtrosProductoCrosstab.Count = _filterList.Count AndAlso _filterList.Count = 4 Then
                ctbProductoVenta.Filters.Clear()
                AddHandler ctbProductoVenta.ItemDataBinding, AddressOf ctbProductoVenta_FiltrarParametros
                ' Setting this flag makes later calls skip the whole block, so the handler is
                ' attached only once.
                _filtrosEnCodigo = True
            End If
        End If
    End Sub

    Private _aplicarFiltrosParametros As Action(Of Telerik.Reporting.Processing.Table)
    Private Sub ctbProductoVenta_FiltrarParametros(sender As Object, e As EventArgs)
        ' Until _aplicarFiltrosParametros is assigned, nothing is filtered here. Once the crosstab
        ' filters are cleared, no filtering applies at all.
        If _aplicarFiltrosParametros IsNot Nothing Then
            _aplicarFiltrosParametros.Invoke(DirectCast(sender, Telerik.Reporting.Processing.Table))
        End If
    End Sub

    ''' <summary>
    ''' Keeps the crosstab's rows whose rubro, brand, seller and concept are among the values chosen in
    ''' parRubro, parMarca, parVendedor and parConceptos: the four filters that PasarFiltrosACodigo took off it.
    ''' </summary>
    Private Sub FiltroXCodigo(ByVal ctb As Telerik.Reporting.Processing.Table)
        Dim par = ctb.Report.Parameters
        Dim rubros = ValoresParametro(par("parRubro").Value)
        Dim marcas = ValoresParametro(par("parMarca").Value)
        Dim vendedores = ValoresParametro(par("parVendedor").Value)
        Dim conceptos = ValoresParametro(par("parConceptos").Value)
        ctb.DataSource = CType(ctbProductoVenta.DataSource, IEnumerable(Of FilaProductoVenta(Of String, Integer, String, Integer, String, String, String, Decimal, Decimal, Decimal, Decimal, Integer, Integer))).Where(
            Function(f) rubros.Contains(ClaveParametro(f.rubro_id)) AndAlso marcas.Contains(ClaveParametro(f.marca_id)) AndAlso
                        vendedores.Contains(ClaveParametro(f.usuario_id)) AndAlso conceptos.Contains(f.id)).ToList
    End Sub

    Private Shared Function ClaveParametro(ByVal valor As Integer) As String
        ' The invariant culture makes keys match the strings built by ValoresParametro.
        Return valor.ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Shared Function ValoresParametro(ByVal valor As Object) As HashSet(Of String)
        Dim resultado As New HashSet(Of String)
        If valor Is Nothing Then
            Return resultado
        End If

        ' A String is itself IEnumerable, so it is checked first to keep it as one value instead
        ' of splitting it into characters. Nothing gives an empty set.
        If TypeOf valor Is String OrElse Not TypeOf valor Is IEnumerable Then
            resultado.Add(Convert.ToString(valor, Globalization.CultureInfo.InvariantCulture))
        Else
            For Each candidato As Object In CType(valor, IEnumerable)
                ' Null entries in a multi-value parameter are skipped.
                If candidato IsNot Nothing Then
                    resultado.Add(Convert.ToString(candidato, Globalization.CultureInfo.InvariantCulture))
                End If
            Next
        End If

        Return resultado
    End Function

    '''---------------------------------------------------------------------------
    ''' Comparador de pruebas. Carga los datos con el metodo OPTIMIZADO y luego con
    ''' el metodo ORIGINAL, toma una foto de los datos del reporte tras cada carga
    ''' y compara ambas fotos; al final muestra si quedaron iguales o cuanto difieren.
    '''---------------------------------------------------------------------------
    Private Sub CompararCargas(ByVal desde As DateTime, ByVal hasta As DateTime, ByVal sucursal As sucursal, ByVal conciliados? As Boolean, ByVal Vendedor As usuario, ByVal filtrarPorHora As Boolean, ByVal lstRubros As List(Of rubro))
        Dim sw As Stopwatch

        '--- Tanda OPTIMIZADO
        sw = Stopwatch.StartNew()
        ' The optimized load runs first so that the original load's data stays as the report's
        ' visible result.
        CargarDatosOptimizado(desde, hasta, sucursal, conciliados, Vendedor, filtrarPorHora, lstRubros, False, False)
        Dim tOptimizado = sw.Elapsed
        Dim fotoOptimizado = FotoDatos()

        '--- Tanda ORIGINAL (queda como resultado visible del reporte)
        sw.Restart()
        CargarDatosOriginal(desde, hasta, sucursal, conciliados, Vendedor, filtrarPorHora, lstRubros)
        Dim tOriginal = sw.Elapsed
        Dim fotoOriginal = FotoDatos()

        '--- Conteo de filas y el resumen
        Dim filasOriginal As Integer = fotoOriginal.FindAll(Function(x) x.StartsWith("FILA|")).Count
        ' Only the original's row count is shown.
        Dim texto As String = $"Original: {tOriginal.TotalSeconds:N1} s{vbCrLf}" &
                              $"Optimizado: {tOptimizado.TotalSeconds:N1} s{vbCrLf}" &
                              $"Filas: {filasOriginal}"

        '--- Comparacion de los valores evaluados
        If fotoOriginal.SequenceEqual(fotoOptimizado) Then
            MessageBox.Show("Los resultados son IDÉNTICOS." & vbCrLf & vbCrLf & texto, "Comparación reporte optimizado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' Sorting both snapshots compares them as multisets. This separates an ordering
            ' difference from a content difference.
            Dim mismoContenido As Boolean = fotoOriginal.OrderBy(Function(x) x, StringComparer.Ordinal).SequenceEqual(fotoOptimizado.OrderBy(Function(x) x, StringComparer.Ordinal))
            ' Except works on sets, so repeated lines collapse. If the snapshots differ only in
            ' how often a line repeats, both lists can be empty while mismoContenido is False.
            Dim soloOriginal As List(Of String) = fotoOriginal.Except(fotoOptimizado).ToList()
            Dim soloOptimizado As List(Of String) = fotoOptimizado.Except(fotoOriginal).ToList()

            '--- Las diferencias a detalle se vuelcan a un archivo porque hay muchas filas
            Dim archivo As String = IO.Path.Combine(IO.Path.GetTempPath(), "rptProductoServiciosTrabajos_comparacion_" & Now.ToString("yyyyMMdd_HHmmss") & ".txt")
            Dim sb As New StringBuilder()
            sb.AppendLine(texto)
            sb.AppendLine("Mismo contenido en distinto orden: " & mismoContenido)
            sb.AppendLine()
            sb.AppendLine("=== Solo en ORIGINAL (" & soloOriginal.Count & ")")
            soloOriginal.ForEach(Sub(x) sb.AppendLine(x))
            sb.AppendLine()
            sb.AppendLine("=== Solo en OPTIMIZADO (" & soloOptimizado.Count & ")")
            soloOptimizado.ForEach(Sub(x) sb.AppendLine(x))
            sb.AppendLine()
            sb.AppendLine("=== ORIGINAL completo")
            fotoOriginal.ForEach(Sub(x) sb.AppendLine(x))
            sb.AppendLine()
            sb.AppendLine("=== OPTIMIZADO completo")
            fotoOptimizado.ForEach(Sub(x) sb.AppendLine(x))
            Try
                IO.File.WriteAllText(archivo, sb.ToString())
            Catch ex As Exception
                ' On failure, the error text takes the place of the path in the message, and the
                ' comparison is still shown.
                archivo = "(no se pudo guardar: " & ex.Message & ")"
            End Try

            MessageBox.Show("HAY DIFERENCIAS entre la versión original y la optimizada." & vbCrLf &
                            If(mismoContenido, "Tienen el mismo contenido pero en distinto orden.", "Solo en original: " & soloOriginal.Count & " / solo en optimizada: " & soloOptimizado.Count) & vbCrLf & vbCrLf &
                            "Se muestra el resultado de la versión original." & vbCrLf &
                            "Detalle: " & archivo & vbCrLf & vbCrLf & texto,
                            "Comparación reporte optimizado", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Genera una representacion en texto de las filas del DataSource del crosstab,
    ''' de los valores disponibles, el valor y la visibilidad de los parametros del
    ''' reporte, y de las cajas de texto con valores dados por codigo.
    ''' </summary>
    Private Function FotoDatos() As List(Of String)
        Dim foto As New List(Of String)
        '--- Filas del DataSource del crosstab
        Dim datos As IEnumerable = TryCast(ctbProductoVenta.DataSource, IEnumerable)
        If datos IsNot Nothing Then
            For Each fila As Object In datos
                foto.Add("FILA|" & SerializarObjeto(fila))
            Next
        End If


        '--- Parametros del reporte
        For Each nombreParametro As String In {"parImporte", "parRubro", "parMarca", "parVendedor", "parConceptos"}
            Dim parametro As Telerik.Reporting.ReportParameter = ReportParameters(nombreParametro)
            '--- Valores disponibles del parametro (DataSource de la lista desplegable)
            Dim disponibles As IEnumerable = TryCast(parametro.AvailableValues.DataSource, IEnumerable)
            If disponibles IsNot Nothing Then
                For Each item As Object In disponibles
                    foto.Add("PARAM|" & nombreParametro & "|DISPONIBLE|" &
                             ValorPropiedad(item, parametro.AvailableValues.ValueMember) & "|" &
                             ValorPropiedad(item, parametro.AvailableValues.DisplayMember))
                Next
            End If
            '--- Valor actual del parametro
            Dim valorParametro As Object = parametro.Value
            ' Strings are excluded so a single text value is not split into characters.
            If TypeOf valorParametro Is IEnumerable AndAlso Not TypeOf valorParametro Is String Then
                For Each valor As Object In CType(valorParametro, IEnumerable)
                    foto.Add("PARAM|" & nombreParametro & "|VALOR|" & ATexto(valor))
                Next
            ElseIf valorParametro IsNot Nothing Then
                foto.Add("PARAM|" & nombreParametro & "|VALOR|" & ATexto(valorParametro))
            End If
            ' Visibility is recorded so that a change in a parameter's shown/hidden state also
            ' counts as a difference.
            foto.Add("PARAM|" & nombreParametro & "|VISIBLE|" & parametro.Visible)
        Next

        '--- Cajas de texto con valores dados por codigo
        For Each texto As String In {txtFechas.Value, Name}
            foto.Add("TEXTO|" & texto)
        Next
        Return foto
    End Function

    ''' <summary>
    ''' Reduce un registro a texto uniendo con | los valores de sus propiedades simples, en orden de declaracion.
    ''' </summary>
    Private Shared Function SerializarObjeto(ByVal o As Object) As String
        If o Is Nothing Then Return "<null>"
        ' Indexed properties are skipped because GetValue needs index arguments. Ordering by
        ' MetadataToken gives a fixed column order for both snapshots.
        Return String.Join("|", o.GetType().GetProperties().Where(Function(p) p.GetIndexParameters().Length = 0).OrderBy(Function(p) p.MetadataToken).Select(Function(p) ATexto(p.GetValue(o, Nothing))))
    End Function

    Private Shared Function ValorPropiedad(ByVal o As Object, ByVal propiedad As String) As String
        If o Is Nothing OrElse String.IsNullOrEmpty(propiedad) Then Return "<null>"
        Dim p = o.GetType().GetProperties().FirstOrDefault(Function(x) x.Name.Equals(propiedad, StringComparison.Ordinal))
        ' A missing property gives a different marker from a null value, so the two cases stay
        ' distinguishable.
        If p Is Nothing Then Return "<sin " & propiedad & ">"
        Return ATexto(p.GetValue(o, Nothing))
    End Function

    Private Shared Function ATexto(ByVal v As Object) As String
        If v Is Nothing Then Return "<null>"
        ' The invariant culture makes numbers and dates render the same way whatever the machine's
        ' culture.
        Return Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
    End Function

End Class
