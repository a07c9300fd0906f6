Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Drawing
Imports System.Windows.Forms
Imports modFunciones
Imports modFiscal

Partial Public Class rptMorososDistribuidoraBelvitix
    Inherits Telerik.Reporting.Report

#Region "DECLARACIONES"

#End Region

#Region "Eventos"

    Private Sub rptMorososDistribuidoraBelvitix_NeedDataSource(sender As Object, e As System.EventArgs) Handles Me.NeedDataSource
        Dim pr As Processing.Report = sender

        ' Paso 1: Filtrar en memoria
        Dim filasFiltradas As List(Of FilaReporte) = FiltrarFilas(lstFilas,
                                                 pr.Parameters("Vendedor").Value,
                                                 pr.Parameters("Convenio").Value,
                                                 pr.Parameters("Localidad").Value,
                                                 pr.Parameters("parPtoVta").Value).ToList()

        ' Paso 2: Ordenar
        Dim keyDeOrden As Func(Of FilaReporte, IComparable) = ClaveOrden(ValorParametro(pr, "SortColumn"))
        ' Criterio "2" sorts descending; the client tie-breaker stays ascending in both cases.
        Dim ordenada = If(ValorParametro(pr, "Criterio") = "2",
                          filasFiltradas.OrderByDescending(keyDeOrden),
                          filasFiltradas.OrderBy(keyDeOrden)).ThenBy(Function(r) r.cliente)
        ' Sorting must finish before positions are numbered and blocks are cut, so each block is a
        ' contiguous range of the final order.
        filasFiltradas = ordenada.ToList()

        ' Paso 3: Encabezado pivot y registro del orden
        Dim claveAgrupacion1 As String = ValorParametro(pr, "Agrupacion1")
        Dim claveAgrupacion2 As String = ValorParametro(pr, "Agrupacion2")
        Dim pivotsDeCombinacion As String() = Nothing
        ' Combinations missing from the table fall back to vendedor/localidad. Every entry must
        ' have at least two fields, since indexes 0 and 1 are read.
        If Not PIVOTS_POR_AGRUPACION.TryGetValue(claveAgrupacion1 & "|" & claveAgrupacion2, pivotsDeCombinacion) Then
            pivotsDeCombinacion = {"vendedor", "localidad"}
        End If

        For i As Integer = 0 To filasFiltradas.Count - 1
            Dim f = filasFiltradas(i)
            f.orden = i
            f.grupo1Clave = ClaveAgrupacion(f, claveAgrupacion1)
            ' Group texts are rebuilt on every run, so the partial suffix added below never piles
            ' up on the same row objects.
            f.grupo1Texto = TextoAgrupacion(f, claveAgrupacion1)
            f.grupo2Clave = ClaveAgrupacion(f, claveAgrupacion2)
            f.grupo2Texto = TextoAgrupacion(f, claveAgrupacion2)
            f.tituloPivot1 = TituloCampo(pivotsDeCombinacion(0))
            f.pivot1 = ValorCampo(f, pivotsDeCombinacion(0))
            f.tituloPivot2 = TituloCampo(pivotsDeCombinacion(1))
            f.pivot2 = ValorCampo(f, pivotsDeCombinacion(1))
        Next

        ' Paso 4: Seleccionar el bloque de detalle activo ("parBloque"). Se trabaja
        ' sobre el arreglo ya ordenado, de modo que cada bloque es un rango
        ' contiguo de filas.
        Dim totalFilas As Integer = filasFiltradas.Count
        Dim totalBloques As Integer = CantidadBloques(totalFilas)
        Dim bloqueActivo As Integer = 1
        Integer.TryParse(ValorParametro(pr, "parBloque"), bloqueActivo)
        ' TryParse leaves 0 when "parBloque" is empty or not a number, so the clamp turns that
        ' into block 1. Values past the end become the last block. For example, 25,000 rows give 3
        ' blocks, and "7" shows block 3.
        bloqueActivo = Math.Max(1, Math.Min(bloqueActivo, totalBloques))
        Dim desde As Integer = (bloqueActivo - 1) * FILAS_POR_BLOQUE
        ' Block 3 of 25,000 rows starts at 20,000 and takes Min(10000, 5000) = 5,000 rows. With no
        ' rows there is one block, and GetRange(0, 0) yields an empty list.
        Dim bloque As List(Of FilaReporte) = filasFiltradas.GetRange(desde, Math.Min(FILAS_POR_BLOQUE, totalFilas - desde))

        ' Paso 5: Si hay mas de un bloque, marcar como parciales los grupos que el
        ' bloque activo corta: un grupo es parcial si el bloque no presenta todas
        ' las filas que el grupo tiene en el total (el resto esta en otro bloque).
        Dim textoPaginar As String = ""
        ' With a single block every group is complete, so counting is skipped and the notice stays
        ' empty.
        If totalBloques > 1 Then
            ' Tamaño de cada grupo en el total del reporte y dentro del bloque.
            Dim cantidadTotalPorNivel1 = filasFiltradas.GroupBy(Function(r) r.grupo1Clave).ToDictionary(Function(g) g.Key, Function(g) g.Count())
            ' The level-2 key includes the level-1 key, so equal level-2 values under different
            ' level-1 groups are counted apart.
            Dim cantidadTotalPorNivel2 = filasFiltradas.GroupBy(Function(r) r.grupo1Clave & "|" & r.grupo2Clave).ToDictionary(Function(g) g.Key, Function(g) g.Count())
            Dim cantidadEnBloquePorNivel1 = bloque.GroupBy(Function(r) r.grupo1Clave).ToDictionary(Function(g) g.Key, Function(g) g.Count())
            Dim cantidadEnBloquePorNivel2 = bloque.GroupBy(Function(r) r.grupo1Clave & "|" & r.grupo2Clave).ToDictionary(Function(g) g.Key, Function(g) g.Count())
            For Each f As FilaReporte In bloque
                ' These lookups cannot miss, because the block is a subset of the filtered rows
                ' and both use the same keys.
                If cantidadEnBloquePorNivel1(f.grupo1Clave) < cantidadTotalPorNivel1(f.grupo1Clave) Then
                    f.grupo1Texto &= TEXTO_GRUPO_PARCIAL
                End If
                Dim claveNivel2 As String = f.grupo1Clave & "|" & f.grupo2Clave
                If cantidadEnBloquePorNivel2(claveNivel2) < cantidadTotalPorNivel2(claveNivel2) Then
                    f.grupo2Texto &= TEXTO_GRUPO_PARCIAL
                End If
            Next

            textoPaginar = String.Format("Mostrando facturas {0:N0} a {1:N0} de {2:N0} (bloque {3} de {4}). " &
                                          "Para ver el resto elija otro valor en ""Bloque"". " &
                                          "Los grupos marcados como parciales muestran solo las facturas y totales de este bloque.",
                                          desde + 1, desde + bloque.Count, totalFilas, bloqueActivo, totalBloques)
        End If
        ' Every row is written, including with an empty string, so a notice from an earlier run
        ' does not stay on reused rows.
        For Each fila As FilaReporte In bloque
            fila.bloqueTexto = textoPaginar
        Next

        pr.DataSource = bloque
    End Sub

#End Region

#Region "FUNCIONES DE FILTRADO"

    ''' <summary>
    ''' Cantidad de bloques en que se divide el detalle del reporte. Cada bloque
    ''' contiene a lo sumo <see cref="FILAS_POR_BLOQUE"/> filas; siempre hay al menos uno.
    ''' </summary>
    Private Shared Function CantidadBloques(total As Integer) As Integer
        ' 0 rows give 1 block, 10,000 give 1, and 10,001 give 2. Division is done in Double so
        ' Ceiling sees the fraction.
        Return Math.Max(1, CInt(Math.Ceiling(total / CDbl(FILAS_POR_BLOQUE))))
    End Function

    ''' <summary>
    ''' Filtra las filas aplicando cada parámetro multi-select.
    ''' </summary>
    Private Shared Function FiltrarFilas(filas As List(Of FilaReporte),
                                         vendedor As Object,
                                         convenio As Object,
                                         localidad As Object,
                                         ptoVta As Object) As IEnumerable(Of FilaReporte)
        Dim fVendedor As HashSet(Of String) = ValoresDe(vendedor)
        Dim fConvenio As HashSet(Of String) = ValoresDe(convenio)
        Dim fLocalidad As HashSet(Of String) = ValoresDe(localidad)
        Dim fPtoVta As HashSet(Of String) = ValoresDe(ptoVta)

        ' An empty set means that parameter does not filter. Matching is by the string form of
        ' each selected value.
        Return filas.Where(Function(f) _
            (fVendedor.Count = 0 OrElse fVendedor.Contains(f.idVendedor)) AndAlso
            (fConvenio.Count = 0 OrElse fConvenio.Contains(f.idConvenio)) AndAlso
            (fLocalidad.Count = 0 OrElse fLocalidad.Contains(f.idLocalidad)) AndAlso
            (fPtoVta.Count = 0 OrElse fPtoVta.Contains(f.pto_vta_id)))
    End Function

#End Region

#Region "ORDEN Y CLAVES DE AGRUPACION"

    ''' <summary>
    ''' Devuelve el selector de clave de ordenamiento para la columna elegida;
    ''' ante una columna desconocida recurre a la fecha de vencimiento.
    ''' </summary>
    Private Shared Function ClaveOrden(columna As String) As Func(Of FilaReporte, IComparable)
        ' Under Option Compare Text this Select Case ignores letter case.
        Select Case columna
            Case "fechaVenta" : Return Function(r) r.fechaVenta
            Case "fechaLiquidacion" : Return Function(r) r.fechaLiquidacion
            Case "importeTotal" : Return Function(r) r.importeTotal
            Case "importeCuota" : Return Function(r) r.importeCuota
            ' Null texts sort as empty strings.
            Case "folio" : Return Function(r) If(r.folio, "")
            Case "cliente" : Return Function(r) If(r.cliente, "")
            Case Else : Return Function(r) r.fechaVencimiento
        End Select
    End Function

    ''' <summary>
    ''' Devuelve la clave de un grupo para la opcion de agrupacion elegida
    ''' (vendedor, localidad o convenio); cualquier otro valor no agrupa y
    ''' queda con la clave "1".
    ''' </summary>
    Private Shared Function ClaveAgrupacion(r As FilaReporte, agrupacion As String) As String
        Select Case agrupacion
            Case "idVendedor" : Return r.idVendedor.ToString()
            Case "idLocalidad" : Return r.idLocalidad.ToString()
            Case "idConvenio" : Return r.idConvenio
            ' A constant key puts every row in one group when no grouping is chosen.
            Case Else : Return "1"
        End Select
    End Function

    ''' <summary>
    ''' Texto que identifica al grupo segun la opcion de agrupacion.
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
    ''' Etiqueta de los pares pivot: el nombre del campo con pribevex letra
    ''' en mayuscula. Un campo vacio deja la posicion sin etiqueta.
    ''' </summary>
    Private Shared Function TituloCampo(campo As String) As String
        ' Under VB string comparison, Nothing also equals "", so a null field returns "".
        If campo = "" Then Return ""
        ' "vendedor" becomes "Vendedor".
        Return Char.ToUpper(campo(0)) & campo.Substring(1)
    End Function

    ''' <summary>
    ''' Texto de un campo pivot del encabezado, segun su nombre.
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
    ''' Devuelve el valor de un parámetro de informe como cadena, o cadena vacía si es nulo.
    ''' </summary>
    Private Shared Function ValorParametro(rep As Processing.Report, nombre As String) As String
        Dim v = rep.Parameters(nombre).Value
        Return If(v Is Nothing, "", v.ToString())
    End Function

    Private Shared Function ValoresDe(valor As Object) As HashSet(Of String)
        Dim h As New HashSet(Of String)
        ' A String is itself IEnumerable, so it is kept whole instead of split into characters.
        ' Null items are skipped, and a null parameter yields an empty set.
        If TypeOf valor Is System.Collections.IEnumerable AndAlso Not TypeOf valor Is String Then
            For Each v In CType(valor, System.Collections.IEnumerable)
                If v IsNot Nothing Then h.Add(v.ToString())
            Next
        ElseIf valor IsNot Nothing Then
            h.Add(valor.ToString())
        End If
        Return h
    End Function

#End Region

#Region "BARRA DE PROGRESO"

    Private Sub Medir(sw As System.Diagnostics.Stopwatch, paso As String)
        sw.Restart()
    End Sub

    Private Sub IncrementarBarraDeProgresoCargando(cantidad As Integer)
        ' The same limit applies here. With Maximum 100 and Value 95, adding 10 stops at 100.
        Pro.Value = Math.Min(Pro.Value + cantidad, Pro.Maximum)
        lbl.Text = "Cargando.. " & Math.Round(Pro.Value * 100 / Pro.Maximum).ToString() & "%"
        Frm.Refresh()
    End Sub

#End Region

End Class
