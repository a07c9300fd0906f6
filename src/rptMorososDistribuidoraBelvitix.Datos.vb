' Builds the rows of a debtors report. It first gets the debts from Deuda.FillList, then loads the
' related entities with their phones, the invoices by process id, and each invoice's total, all in
' batches. It joins these into FilaReporte rows stored in lstFilas. Each lookup is a dictionary or
' lookup that keeps the first item per key, so building the rows needs no nested searches.
' CargarEnLotes splits an id list into chunks of TAMANIO_LOTE and concatenates what the loader
' returns for each chunk.
Imports modEntities
Imports modEntities.ClsMain
Imports modFunciones.FuncReportes
Imports modFunciones.FuncReportesSync
Imports modFunciones.FuncUtiles
Imports modEntidad.modEntidad.FuncEntidadSync

Partial Public Class rptMorososDistribuidoraBelvitix
    Inherits Telerik.Reporting.Report

    Public ReadOnly Property CantidadFilas As Integer
        Get
            ' Counts the rows CargarDatos built after filtering to one row per process, so it can
            ' be lower than the number of debts returned.
            Return lstFilas.Count
        End Get
    End Property

    Public Sub CargarDatos(Optional mayoristas As Boolean = False,
                           Optional filtros As ClsFiltrosClientesBelvitix = Nothing)
        ' A null filter is replaced by a default instance, so FillList always receives an object.
        If filtros Is Nothing Then filtros = New ClsFiltrosClientesBelvitix

        Me.picLogoEmpresa.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        'Agrego timestamp de impresión
        Dim fecha = FechaHora
        Me.txtImpresion.Value = "Impresión: " & fecha.ToShortDateString & " " & fecha.ToShortTimeString

        Dim conn = ClsVariablesSesion.Instancia.getConn

        Dim relojDiagnostico As Stopwatch = Stopwatch.StartNew()

        IniciarBarraDeProgresoProcesando(4)

        Try
            ' 1. Obtener la lista de deudas
            IncrementarBarraDeProgresoProcesando(1)
            Dim planchadores = Deuda.FillList(conn, mayoristas, filtros)
            Medir(relojDiagnostico, "1 Consulta principal (Deuda.FillList): " & planchadores.Count & " filas")

            ' 2. Cargar en lotes por entidad_id con comprobación de duplicados
            IncrementarBarraDeProgresoProcesando(2)
            ' The ids are made distinct before batching, so each entity is requested once;
            ' getListObjects is passed as the loader that receives one chunk of ids.
            Dim lstEntidades = CargarEnLotes(planchadores.Select(Function(d) d.entidad_id).Distinct.ToList, AddressOf conn.getListObjects(Of entidad))
            ' Phones are requested with the ids of the entities actually loaded and then grouped
            ' by entidad_id.
            Dim lstTelefonos = CargarEnLotes(lstEntidades.Select(Function(e) e.id).Distinct.ToList, AddressOf conn.getListObjects(Of telefono))
            ' 3. Búsqueda O(1) por id/proceso_id usando Dictionary
            Dim telefonosPorEntidad = lstTelefonos.ToLookup(Function(t) t.entidad_id)
            Dim entidadesPorId As New Dictionary(Of Integer, entidad)
            For Each ent As entidad In lstEntidades
                ' When an id is duplicated, the first entity wins. A lookup returns an empty
                ' sequence for a missing key, so an entity without phones gets an empty list
                ' rather than Nothing.
                If Not entidadesPorId.ContainsKey(ent.id) Then
                    ent.lst_Telefono = telefonosPorEntidad(ent.id).ToList
                    entidadesPorId.Add(ent.id, ent)
                End If
            Next
            Medir(relojDiagnostico, "2 Entidades y telefonos: " & entidadesPorId.Count)

            ' 4. Cargar en lotes por proceso_id con comprobación de duplicados
            IncrementarBarraDeProgresoProcesando(3)
            ' Only positive process ids are queried. Debts with zero or a negative id find no
            ' invoice later and produce no row. A lambda adapts FillListByProcesoIDS, which takes
            ' the connection as a second argument.
            Dim lstFacturas = CargarEnLotes(planchadores.Where(Function(d) d.procesoId_deLaFactura > 0).Select(Function(d) d.procesoId_deLaFactura).Distinct.ToList, Function(ids) factura.FillListByProcesoIDS(ids, conn))
            Dim facturasPorProcesoId As New Dictionary(Of Integer, factura)
            For Each fac As factura In lstFacturas
                ' The first invoice per proceso_id is kept, so each process maps to exactly one
                ' invoice.
                If Not facturasPorProcesoId.ContainsKey(fac.proceso_id) Then
                    facturasPorProcesoId.Add(fac.proceso_id, fac)
                End If
            Next
            Medir(relojDiagnostico, "3 Facturas: " & facturasPorProcesoId.Count)

            ' 5. Calcular los totales de las facturas en lotes
            IncrementarBarraDeProgresoProcesando(4)
            Dim facturas = facturasPorProcesoId.Values.ToList
            Dim totalPorFactura As New Dictionary(Of Integer, Decimal)
            ' Math.Max keeps the progress total at least 1 when there are no invoices.
            IniciarBarraDeProgresoCargando(Math.Max(facturas.Count, 1))
            For i As Integer = 0 To facturas.Count - 1 Step TAMANIO_LOTE
                Dim loteFacturas = facturas.GetRange(i, Math.Min(TAMANIO_LOTE, facturas.Count - i))
                Dim loteIds = loteFacturas.Select(Function(f) f.id).Distinct.ToList
                Dim lineas = factura_linea.FillListByFacturaIDS(loteIds, conn)
                Dim preciosLote = CargarEnLotes(lineas.Select(Function(fl) fl.id).Distinct.ToList, AddressOf conn.getListObjects(Of factura_linea_precio))
                Dim preciosPorLinea = preciosLote.ToLookup(Function(p) p.factura_linea_id)
                Dim lineasPorFactura = lineas.ToLookup(Function(fl) fl.factura_id)
                Dim impuestosPorFactura = factura_impuesto.FillListByFacturaIDS(loteIds, conn).ToLookup(Function(fi) fi.factura_id)
                ' Conectar precios a las líneas
                For Each linea In lineas
                    ' Prices are attached to the lines before any total is read, since the lines
                    ' reach each invoice through lineasPorFactura.
                    linea.lst_Factura_Linea_Precio = preciosPorLinea(linea.id).ToList
                Next

                For Each fac As factura In loteFacturas
                    If Not totalPorFactura.ContainsKey(fac.id) Then
                        fac.lst_FacturaLinea = lineasPorFactura(fac.id).ToList
                        fac.lst_FacturaImpuesto = impuestosPorFactura(fac.id).ToList
                        ' The total is read while this invoice's lines and taxes are attached.
                        ' Every invoice in facturasPorProcesoId gets an entry here, so the later
                        ' Item lookup cannot miss.
                        totalPorFactura.Add(fac.id, fac.v_TotalFactura)
                        ' Once the total is captured, the detail lists are swapped for empty ones.
                        ' This way the invoices kept in the dictionary do not hold every batch's
                        ' lines until the report ends.
                        fac.lst_FacturaLinea = New List(Of factura_linea)
                        fac.lst_FacturaImpuesto = New List(Of factura_impuesto)
                    End If
                Next
                IncrementarBarraDeProgresoCargando(loteFacturas.Count)
            Next
            Medir(relojDiagnostico, "4 Totales de facturas: " & totalPorFactura.Count)

            ' Construcción de filas con búsquedas O(1).
            lstFilas = New List(Of FilaReporte)(planchadores.Count)
            Dim procesosIncluidos As New HashSet(Of Integer)
            For Each planchador In planchadores
                ' A row is added only if the invoice and the entity are both found and the process
                ' is new. Because HashSet.Add is the last operand of AndAlso, a process is marked
                ' only when both lookups succeed. A debt with a missing invoice or entity is
                ' skipped without blocking a later debt on the same process.
                Dim f As factura = Nothing
                Dim ent As entidad = Nothing
                ' Solo una fila por proceso: si el proceso ya fue incluido para otra deuda, se omite.
                If facturasPorProcesoId.TryGetValue(planchador.procesoId_deLaFactura, f) AndAlso
                   entidadesPorId.TryGetValue(planchador.entidad_id, ent) AndAlso
                   procesosIncluidos.Add(planchador.procesoId_deLaFactura) Then
                    Dim loc = ent.Localidad
                    ' importeDeuda is the number of unpaid installments times the installment
                    ' amount. For example, 12 cuotas with 5 cobradas at 1500 each gives 7 × 1500 =
                    ' 10500. Both convenio and idConvenio take planchador.convenio.
                    lstFilas.Add(New FilaReporte With {
                        .pto_vta_id = f.pto_vta_id,
                        .ptoVtaDescripcion = f.Pto_vta.vDescripcionNro,
                        .idVendedor = f.usuario_id,
                        .vendedor = f.UsuarioNombre,
                        .usuarioApeyNom = f.Usuario.ApeyNom,
                        .convenio = planchador.convenio,
                        .idConvenio = planchador.convenio,
                        .idProceso = planchador.procesoId_deLaFactura,
                        .fechaVenta = f.fecha,
                        .importeTotal = totalPorFactura.Item(f.id),
                        .cuotas = planchador.cuotas,
                        .cobradas = planchador.cobrado,
                        .importeCuota = planchador.imp_cuota,
                        .folio = f.ticket_proforma,
                        .importeDeuda = planchador.imp_cuota * (planchador.cuotas - planchador.cobrado),
                        .dni = ent.nro_documento,
                        .cliente = ent.ApeyNom,
                        .domicilio = ent.domicilio,
                        .telefono = ent.v_FirstTelefono("PARTICULAR"),
                        .localidad = loc.nombre & loc.v_provincia,
                        .localidadNombre = loc.nombre,
                        .idLocalidad = loc.id,
                        .provincia = loc.v_provincia,
                        .observacion = f.observacion,
                        .fechaVencimiento = planchador.vencimiento,
                        .comprobante = f.nro_factura,
                        .fechaLiquidacion = planchador.fechahora,
                        .venc_cuota = planchador.venc_cuota
                    })
                End If
            Next
            Medir(relojDiagnostico, "5 Armado de filas: " & lstFilas.Count)
        Finally
            ' Frm.Close is in Finally, so it runs whether or not a query throws.
            Frm.Close()
        End Try

        ' CargarParametros runs only when at least one row was built.
        If lstFilas.Count > 0 Then
            CargarParametros()
        End If
    End Sub
    ''' <summary>Invoca <paramref name="cargar"/> de a <see cref="TAMANIO_LOTE"/> ids y concatena los resultados.</summary>
    Private Shared Function CargarEnLotes(Of T)(ids As List(Of Integer),
                                                cargar As Func(Of List(Of Integer), List(Of T))) As List(Of T)
        Dim resultados As New List(Of T)
        ' GetRange with Math.Min sizes the last partial chunk. If TAMANIO_LOTE were 100, then 250
        ' ids would give chunks of 100, 100 and 50. With an empty list the loop never runs, cargar
        ' is not called, and an empty list is returned.
        For i As Integer = 0 To ids.Count - 1 Step TAMANIO_LOTE
            resultados.AddRange(cargar(ids.GetRange(i, Math.Min(TAMANIO_LOTE, ids.Count - i))))
        Next
        Return resultados
    End Function

End Class
