' Loads the rows of a client debt report and hands the report engine one block of them at a time.
' CargarDatos runs the main debt query, fetches entities, phones, invoices and invoice totals in
' id batches through CargarEnLotes, indexes them by id and joins them into FilaReporte rows kept
' in lstFilas. When the report asks for data, the NeedDataSource handler filters and sorts those
' rows by the user's parameters. It then precomputes group keys, group texts and pivot columns on
' each row and passes on only the requested block. The handler works on whatever CargarDatos left
' in lstFilas, and Option Compare Text makes this file's string comparisons case-insensitive.
Option Compare Text

Imports modEntities
Imports modFunciones

Partial Public Class rptClientesSinDeuda

    Inherits Telerik.Reporting.Report

    '--- La consulta principal arma el universo de clientes; aca solo se traen
    '    por IN los datos auxiliares y se compagina el resultado.

    '--- Paginado del listado: se renderiza un bloque por vez y el usuario elige
    '    cual ver con el parametro "parBloque".

    '--- Pivotes que corresponden a cada combinacion de agrupaciones. Cualquier
    '    combinacion que no este aca cae al pivote default (Vendedor-Localidad).

    Public Sub CargarDatos(Optional ByVal filtros As ClsFiltrosClientesBelvitix = Nothing)
        ' A Nothing argument becomes a default filter object, so the main query always receives an
        ' instance.
        If filtros Is Nothing Then filtros = New ClsFiltrosClientesBelvitix()

        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Dim Fecha = ClsMain.FechaHora
        Me.txtImpresion.Value = "Impresión: " & Fecha.ToShortDateString & " " & Fecha.ToShortTimeString
        Dim conn = ClsVariablesSesion.Instancia.getConn
        Dim sw = Stopwatch.StartNew()

        ' The progress form opened here is closed by Frm.Close in the Finally block, so it is
        ' dismissed even when one of the queries throws.
        IniciarBarraDeProgresoProcesando(PASOS)
        Try
            '1) Consulta principal.
            IncrementarBarraDeProgresoProcesando(1)
            Dim deudas = Deuda.FillList(conn, filtros)
            Medir(sw, "1 Consulta principal (Deuda.FillList): " & deudas.Count & " filas")

            '2) Datos auxiliares de las entidades (entidad + telefonos), por IN.
            IncrementarBarraDeProgresoProcesando(2)
            ' Entity ids are deduplicated before batching, so each entity is requested once even
            ' when it has several debts.
            Dim lstEntidad As List(Of entidad) = CargarEnLotes(deudas.Select(Function(d) d.entidad_id).Distinct().ToList, _
                                                               Function(ids) entidad.FillListByIDS(ids, conn))
            Dim lstTelefono = CargarEnLotes(lstEntidad.Select(Function(e) e.id).Distinct().ToList, _
                                            Function(ids) telefono.FillListByEntidadIDS(ids, conn))
            ' The lookup yields an empty sequence for an entity without phones, so lst_Telefono
            ' becomes an empty list, not Nothing.
            Dim telefonosPorEntidad = lstTelefono.ToLookup(Function(t) t.entidad_id)
            '--- Una entidad por id, con sus telefonos.
            Dim dctEntidad As New Dictionary(Of Integer, entidad)
            For Each ent In lstEntidad
                ' If the same entity id comes back twice, only the first copy gets its phones and
                ' is kept; Add would throw on a duplicate key.
                If Not dctEntidad.ContainsKey(ent.id) Then
                    ent.lst_Telefono = telefonosPorEntidad(ent.id).ToList()
                    dctEntidad.Add(ent.id, ent)
                End If
            Next
            Medir(sw, "2 Entidades y telefonos: " & dctEntidad.Count)

            '3) Facturas, una por proceso.
            IncrementarBarraDeProgresoProcesando(3)
            ' Debts whose procesoId_deLaFactura is zero or negative are not queried, so step 5
            ' finds no invoice for them and leaves them out of the report.
            Dim lstFactura As List(Of factura) = CargarEnLotes(deudas.Where(Function(d) d.procesoId_deLaFactura > 0).Select(Function(d) d.procesoId_deLaFactura).Distinct().ToList, _
                                                               Function(ids) factura.FillListByProcesoIDS(ids, conn))
            ' Invoices are keyed by proceso_id, the value debts carry, and if one process returns
            ' several invoices only the first is kept.
            Dim dctFactura As New Dictionary(Of Integer, factura)
            For Each fc In lstFactura
                If Not dctFactura.ContainsKey(fc.proceso_id) Then dctFactura.Add(fc.proceso_id, fc)
            Next
            Medir(sw, "3 Facturas: " & dctFactura.Count)

            '4) Totales de facturas: por lote se cargan lineas con precios e impuestos,
            '   se toma el total de cada factura y se liberan las listas.
            IncrementarBarraDeProgresoProcesando(4)
            Dim lstFacturasDeLaPantalla As List(Of factura) = dctFactura.Values.ToList
            Dim dctTotalFactura As New Dictionary(Of Integer, Decimal)
            ' Math.Max keeps the progress range at one or more even when there are no invoices.
            IniciarBarraDeProgresoCargando(Math.Max(lstFacturasDeLaPantalla.Count, 1))
            For i As Integer = 0 To lstFacturasDeLaPantalla.Count - 1 Step TAMANIO_LOTE
                ' Example: with a batch size of 100 and 250 invoices, i takes 0, 100 and 200, and
                ' the last range takes Math.Min(100, 50) = 50 items, so GetRange never reads past
                ' the end.
                Dim lote = lstFacturasDeLaPantalla.GetRange(i, Math.Min(TAMANIO_LOTE, lstFacturasDeLaPantalla.Count - i))
                Dim idsFactura = lote.Select(Function(f) f.id).Distinct().ToList
                Dim lstFacturaLinea = factura_linea.FillListByFacturaIDS(idsFactura, conn)
                Dim lstFacturaLineaPrecio = CargarEnLotes(lstFacturaLinea.Select(Function(fl) fl.id).Distinct().ToList, _
                                                          Function(ids) factura_linea_precio.FillListByFacturaLineaIDS(ids, conn))
                Dim preciosPorLinea = lstFacturaLineaPrecio.ToLookup(Function(p) p.factura_linea_id)
                Dim lineasPorFactura = lstFacturaLinea.ToLookup(Function(fl) fl.factura_id)
                Dim impuestosPorFactura = factura_impuesto.FillListByFacturaIDS(idsFactura, conn).ToLookup(Function(fi) fi.factura_id)
                For Each fl In lstFacturaLinea
                    fl.lst_Factura_Linea_Precio = preciosPorLinea(fl.id).ToList()
                Next
                For Each fc In lote
                    ' Lines and taxes are attached first, v_TotalFactura is read while they are
                    ' present, and they are then swapped for empty lists so invoices kept in
                    ' dctFactura no longer hold the batch's lines and taxes.
                    If Not dctTotalFactura.ContainsKey(fc.id) Then
                        fc.lst_FacturaLinea = lineasPorFactura(fc.id).ToList()
                        fc.lst_FacturaImpuesto = impuestosPorFactura(fc.id).ToList()
                        dctTotalFactura.Add(fc.id, fc.v_TotalFactura)
                        fc.lst_FacturaLinea = New List(Of factura_linea)
                        fc.lst_FacturaImpuesto = New List(Of factura_impuesto)
                    End If
                Next
                IncrementarBarraDeProgresoCargando(lote.Count)
            Next
            Medir(sw, "4 Totales de facturas: " & dctTotalFactura.Count)

            '5) Armado de filas (sin LINQ ni consultas).
            Me.lstFilas = New List(Of FilaReporte)(deudas.Count)
            For Each deuda In deudas
                Dim fc As factura = Nothing
                Dim ent As entidad = Nothing
                ' A debt whose invoice or entity was not loaded is skipped; OrElse stops at the
                ' first failed lookup.
                If Not dctFactura.TryGetValue(deuda.procesoId_deLaFactura, fc) OrElse _
                   Not dctEntidad.TryGetValue(deuda.entidad_id, ent) Then Continue For
                ' This indexer finds every invoice here because step 4 computed a total for each
                ' value in dctFactura.
                Dim totalFactura As Decimal = dctTotalFactura(fc.id)
                Dim loc As localidad = ent.Localidad
                Me.lstFilas.Add(New FilaReporte() With {.pto_vta_id = fc.pto_vta_id, .idVendedor = fc.usuario_id, _
                                                        .vendedor = fc.UsuarioNombre, .usuarioApeyNom = fc.Usuario.v_ApeyNom, _
                                                        .convenio = deuda.convenio, .idConvenio = deuda.convenio, _
                                                        .idProceso = deuda.procesoId_deLaFactura, _
                                                        .fechaVenta = fc.fecha, .importeTotal = totalFactura, _
                                                        .cuotas = deuda.cuotas, .importeCuota = deuda.importeCuota, _
                                                        .folio = fc.ticket_proforma, .dni = ent.nro_documento, _
                                                        .cliente = ent.ApeyNom, .domicilio = ent.domicilio, _
                                                        .telefono = ent.v_FirstTelefono("PARTICULAR"), _
                                                        .localidad = loc.nombre & loc.v_provincia, .localidadNombre = loc.nombre, _
                                                        .idLocalidad = loc.id, .provincia = loc.v_provincia, _
                                                        .observacion = fc.observacion, .fechaVencimiento = deuda.ultimaCuota, _
                                                        .comprobante = fc.nro_factura, .fechaLiquidacion = deuda.ultimaLiquidacion})
            Next
            Medir(sw, "5 Armado de filas: " & Me.lstFilas.Count)
        Finally
            Frm.Close()
        End Try

        ' Parameters are loaded only when at least one row exists; an empty result leaves them
        ' untouched.
        If Me.lstFilas.Count > 0 Then CargarParametros()

    End Sub

    ''' <summary>
    ''' Counts all loaded rows, before the report's filters and block paging are applied.
    ''' </summary>
    Public ReadOnly Property CantidadFilas As Integer
        Get
            Return Me.lstFilas.Count
        End Get
    End Property

    '--- Ejecuta la carga de una entidad por lotes y junta los resultados.
    Private Shared Function CargarEnLotes(Of T)(ByVal ids As List(Of Integer), ByVal cargar As Func(Of List(Of Integer), List(Of T))) As List(Of T)
        Dim resultado As New List(Of T)
        ' Splits ids into consecutive slices of at most TAMANIO_LOTE and appends each slice's
        ' results in order; an empty id list makes no call and returns an empty list.
        For i As Integer = 0 To ids.Count - 1 Step TAMANIO_LOTE
            resultado.AddRange(cargar(ids.GetRange(i, Math.Min(TAMANIO_LOTE, ids.Count - i))))
        Next
        Return resultado
    End Function

    Private Sub rptClientesSinDeuda_NeedDataSource(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.NeedDataSource

        ' The sender is the processing instance of the report, so parameter values are read from
        ' it and DataSource is set on it.
        Dim processingReport = CType(sender, Telerik.Reporting.Processing.Report)
        ' The four parameter values narrow lstFilas first, so sorting, grouping and paging all act
        ' on the filtered rows.
        Dim fuente = FiltrarFilas(lstFilas, _
                                  processingReport.Parameters("Vendedor").Value, _
                                  processingReport.Parameters("Convenio").Value, _
                                  processingReport.Parameters("Localidad").Value, _
                                  processingReport.Parameters("parPtoVta").Value).ToList()

        '--- Orden especificado por el usuario (columna + ascendente/descendente).
        Dim criterio = ClaveOrden(ValorParametro(processingReport, "SortColumn"))
        ' A Criterio of "2" sorts descending and any other value ascending.
        Dim orden = If(ValorParametro(processingReport, "Criterio") = "2", _
                       fuente.OrderByDescending(criterio), fuente.OrderBy(criterio))
        ' Rows tied on the chosen column are ordered by client name.
        fuente = orden.ThenBy(Function(r) r.cliente).ToList()

        '--- Agrupaciones 1 y 2 elegidas por el usuario y el juego de pivotes que les
        '    corresponde (vendedor/localidad si la combinacion no esta listada).
        Dim agrupacion1 = ValorParametro(processingReport, "Agrupacion1")
        Dim agrupacion2 = ValorParametro(processingReport, "Agrupacion2")
        Dim pivots As String() = Nothing
        ' The key joins both groupings with a pipe; a pair missing from the table falls back to
        ' vendor and locality pivots.
        If Not PIVOTS_POR_AGRUPACION.TryGetValue(agrupacion1 & "|" & agrupacion2, pivots) Then
            pivots = {"vendedor", "localidad"}
        End If

        '--- Claves y textos de las agrupaciones y pivotes se precalculan por fila;
        '    orden guarda la posicion pedida por el usuario.
        For pos As Integer = 0 To fuente.Count - 1
            Dim fila = fuente(pos)
            ' orden keeps each row's position in the sorted, filtered list.
            fila.orden = pos
            fila.grupo1Clave = ClaveAgrupacion(fila, agrupacion1)
            fila.grupo1Texto = TextoAgrupacion(fila, agrupacion1)
            fila.grupo2Clave = ClaveAgrupacion(fila, agrupacion2)
            fila.grupo2Texto = TextoAgrupacion(fila, agrupacion2)
            ' The pivot titles depend only on the chosen pivots, so every row gets the same two
            ' titles.
            fila.tituloPivot1 = TituloCampo(pivots(0))
            fila.pivot1 = ValorCampo(fila, pivots(0))
            fila.tituloPivot2 = TituloCampo(pivots(1))
            fila.pivot2 = ValorCampo(fila, pivots(1))
        Next

        '--- Paginado: si el universo no entra en un bloque se renderiza uno solo y
        '    se avisa al usuario. Cuando un grupo queda partido entre bloques, en sus
        '    cabeceras se aclara que muestra solo lo de este bloque.
        Dim totalFilas = fuente.Count
        Dim totalBloques = CantidadBloques(totalFilas)
        Dim bloque As Integer = 1
        ' A value TryParse cannot read sets bloque to 0, which the clamp raises to 1; with 3
        ' blocks a request for 7 becomes 3.
        Integer.TryParse(ValorParametro(processingReport, "parBloque"), bloque)
        bloque = Math.Max(1, Math.Min(bloque, totalBloques))
        ' Example: with 1,000 rows per block and 2,500 rows, block 3 starts at 2,000 and takes
        ' Math.Min(1,000, 500) = 500 rows; with no rows, inicio is 0 and the range is empty.
        Dim inicio = (bloque - 1) * FILAS_POR_BLOQUE
        Dim bloqueFuente = fuente.GetRange(inicio, Math.Min(FILAS_POR_BLOQUE, totalFilas - inicio))

        Dim avisoBloque = ""
        If totalBloques > 1 Then
            ' Group counts over all filtered rows are compared with counts in this block; a group
            ' with fewer rows here is split across blocks, and the pair key checks second-level
            ' groups inside their first-level group.
            Dim totalesTotales1 = fuente.GroupBy(Function(r) r.grupo1Clave).ToDictionary(Function(g) g.Key, Function(g) g.Count)
            Dim totalesTotales12 = fuente.GroupBy(Function(r) r.grupo1Clave & "|" & r.grupo2Clave).ToDictionary(Function(g) g.Key, Function(g) g.Count)
            Dim totales1 = bloqueFuente.GroupBy(Function(r) r.grupo1Clave).ToDictionary(Function(g) g.Key, Function(g) g.Count)
            Dim totales12 = bloqueFuente.GroupBy(Function(r) r.grupo1Clave & "|" & r.grupo2Clave).ToDictionary(Function(g) g.Key, Function(g) g.Count)
            For Each fila In bloqueFuente
                ' Both indexers succeed because every key in the block also appears in the full
                ' list.
                If totales1(fila.grupo1Clave) < totalesTotales1(fila.grupo1Clave) Then fila.grupo1Texto &= TEXTO_GRUPO_PARCIAL
                Dim clave12 = fila.grupo1Clave & "|" & fila.grupo2Clave
                If totales12(clave12) < totalesTotales12(clave12) Then fila.grupo2Texto &= TEXTO_GRUPO_PARCIAL
            Next
            ' Positions are one-based for the user: block 2 of 3 at 1,000 rows per block reports
            ' clients 1,001 to 2,000.
            avisoBloque = String.Format("Mostrando clientes {0:N0} a {1:N0} de {2:N0} " & _
                                        "(bloque {3} de {4}). Para ver el resto elija otro valor en " & _
                                        """Bloque"". Los grupos marcados como parciales muestran solo los " & _
                                        "clientes y totales de este bloque.", _
                                        inicio + 1, inicio + bloqueFuente.Count, totalFilas, bloque, totalBloques)
        End If
        ' Every row in the block carries the same notice, which stays empty when all rows fit in
        ' one block.
        For Each fila In bloqueFuente
            fila.bloqueTexto = avisoBloque
        Next

        processingReport.DataSource = bloqueFuente

    End Sub

    '--- Cantidad de bloques de FILAS_POR_BLOQUE necesarios para renderizar el total.
    Private Shared Function CantidadBloques(ByVal total As Integer) As Integer
        ' The / operator divides as floating point, so 2,500 rows at 1,000 per block gives
        ' Ceiling(2.5) = 3; zero rows gives 0, raised to 1 so one (empty) block always exists.
        Return Math.Max(1, CInt(Math.Ceiling(total / FILAS_POR_BLOQUE)))
    End Function

End Class
