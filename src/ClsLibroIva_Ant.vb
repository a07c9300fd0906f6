' Builds a purchase VAT book from journal lines in a date range. CargarListasIvaCompra or
' BuscarComprobantes first loads the VAT journal lines. Both then call CargaListas, which
' bulk-loads the invoices, card settlements, expenses, suppliers and entities sharing those lines'
' proceso_id values and links them in memory. IvaCompraSource then turns the loaded lists into one
' DataTable row per process, adding one Decimal column per tax account found. The lists and the
' table are instance state, so a load must run before IvaCompraSource, and each new load replaces
' the lists the next call reads.
Imports modEntities

Public Class ClsLibroIva_Ant
    Private _lstDiarioIva As List(Of oLibroDiario)
    Private _lstLibroDiario As List(Of oLibroDiario)
    Private _lstFacturas As List(Of factura)
    Private _lstLiquidaciones As List(Of tarjeta_liquidacion)
    Private _lstGastos As List(Of gasto)
    Private _lstCuentas As List(Of cuenta)
    Private _lstEntidad As List(Of entidad)
    Private _lstProveedores As List(Of proveedor)

    ''' <summary>
    ''' Each list property creates an empty list on first read, so callers and the LINQ queries
    ''' below never get Nothing unless Nothing is assigned through the setter.
    ''' </summary>
    Public Property lstEntidad As List(Of entidad)
        Get
            If _lstEntidad Is Nothing Then _lstEntidad = New List(Of entidad)
            Return _lstEntidad
        End Get
        Set(value As List(Of entidad))
            _lstEntidad = value
        End Set
    End Property
    Public Property lstDiarioIva As List(Of oLibroDiario)
        Get
            If _lstDiarioIva Is Nothing Then _lstDiarioIva = New List(Of oLibroDiario)
            Return _lstDiarioIva
        End Get
        Set(value As List(Of oLibroDiario))
            _lstDiarioIva = value
        End Set
    End Property
    Public Property lstLibroDiario As List(Of oLibroDiario)
        Get
            If _lstLibroDiario Is Nothing Then _lstLibroDiario = New List(Of oLibroDiario)
            Return _lstLibroDiario
        End Get
        Set(value As List(Of oLibroDiario))
            _lstLibroDiario = value
        End Set
    End Property
    Public Property lstFacturas As List(Of factura)
        Get
            If _lstFacturas Is Nothing Then _lstFacturas = New List(Of factura)
            Return _lstFacturas
        End Get
        Set(value As List(Of factura))
            _lstFacturas = value
        End Set
    End Property
    Public Property lstProveedores As List(Of proveedor)
        Get
            If _lstProveedores Is Nothing Then _lstProveedores = New List(Of proveedor)
            Return _lstProveedores
        End Get
        Set(value As List(Of proveedor))
            _lstProveedores = value
        End Set
    End Property
    Public Property lstLiquidaciones As List(Of tarjeta_liquidacion)
        Get
            If _lstLiquidaciones Is Nothing Then _lstLiquidaciones = New List(Of tarjeta_liquidacion)
            Return _lstLiquidaciones
        End Get
        Set(value As List(Of tarjeta_liquidacion))
            _lstLiquidaciones = value
        End Set
    End Property
    Public Property lstGastos As List(Of gasto)
        Get
            If _lstGastos Is Nothing Then _lstGastos = New List(Of gasto)
            Return _lstGastos
        End Get
        Set(value As List(Of gasto))
            _lstGastos = value
        End Set
    End Property
    Public Property lstCuentas As List(Of cuenta)
        Get
            If _lstCuentas Is Nothing Then _lstCuentas = New List(Of cuenta)
            Return _lstCuentas
        End Get
        Set(value As List(Of cuenta))
            _lstCuentas = value
        End Set
    End Property


    ''' <summary>
    ''' Kept for the life of the instance: fixed columns are created once, and tax columns added by
    ''' ColumnasImpuestos stay across calls while only the rows are cleared.
    ''' </summary>
    Dim table As New DataTable

    ''' <summary>
    ''' Replaces lstDiarioIva with the VAT purchase lines for the range, then reloads every related
    ''' list from those lines' processes.
    ''' </summary>
    Public Sub CargarListasIvaCompra(desde As Date, hasta As Date, Optional ivaConciliado As Boolean = False)
        lstDiarioIva = oLibroDiario.FillIvaCompra(desde, hasta, ivaConciliado)
        CargaListas()
    End Sub
    ''' <summary>
    ''' Does nothing when lstDiarioIva is empty, so the other lists keep whatever an earlier load
    ''' left in them. Otherwise every query is keyed by the distinct proceso_id values, which avoids
    ''' one query per document.
    ''' </summary>
    Private Sub CargaListas()
        If lstDiarioIva.Count > 0 Then
            Dim procesoIds As List(Of Integer) = lstDiarioIva.Select(Function(l) l.proceso_id).Distinct.ToList
            lstLibroDiario = oLibroDiario.FillListByProcesoIds(ClsVariablesSesion.Instancia.getConn, procesoIds, True, True, True)
            lstFacturas = factura.FillListByProcesoIds(procesoIds, ClsVariablesSesion.Instancia.getConn)

            Dim f_ids As List(Of Integer) = lstFacturas.Select(Function(f) f.id).Distinct.ToList
            Dim faclin As List(Of factura_linea) = factura_linea.FillListByFacturaIDS(f_ids, ClsVariablesSesion.Instancia.getConn)
            Dim faclin_ids As List(Of Integer) = faclin.Select(Function(fl) fl.id).Distinct.ToList
            Dim linprecios As List(Of factura_linea_precio) = factura_linea_precio.FillListByFacturaLineaIDS(faclin_ids, ClsVariablesSesion.Instancia.getConn)

            ' Links lines to their invoice and prices to their line in memory, so later totals
            ' need no more queries.
            For Each f As factura In lstFacturas
                f.lst_FacturaLinea = faclin.FindAll(Function(x) x.factura_id = f.id)
                For Each fl As factura_linea In f.lst_FacturaLinea
                    fl.Factura = f
                    fl.lst_Factura_Linea_Precio = linprecios.FindAll(Function(x) x.factura_linea_id = fl.id)
                Next
            Next

            ' Suppliers come from two sources: invoice entities here, and expense supplier ids
            ' below. The second set is appended without removing ids already present, so a
            ' supplier may appear twice, and Find returns the first match.
            Dim prov_ids = From f In lstFacturas Select f.entidad_id Distinct
            lstProveedores = proveedor.FillListByEntidadIDS(prov_ids.ToList, ClsVariablesSesion.Instancia.getConn)

            lstGastos = gasto.FillListByProcesoIds(procesoIds, ClsVariablesSesion.Instancia.getConn)
            lstLiquidaciones = tarjeta_liquidacion.FillListByProcesoIds(procesoIds, ClsVariablesSesion.Instancia.getConn)
            Dim gp_ids As List(Of Integer) = (From g In lstGastos Select g.proveedor_id).Distinct.ToList
            Dim gastosProveedores As List(Of proveedor) = proveedor.FillListByIDS(gp_ids, ClsVariablesSesion.Instancia.getConn)
            lstProveedores.AddRange(gastosProveedores)

            ' Entities are loaded once for all suppliers and attached by entidad_id. A provider
            ' with no matching entity keeps Entidad as Nothing.
            Dim ent_ids As List(Of Integer) = (From pro In lstProveedores Select pro.entidad_id).Distinct.ToList
            lstEntidad = entidad.FillListByEntidadIds(ent_ids, ClsVariablesSesion.Instancia.getConn)
            For Each pro As proveedor In lstProveedores
                pro.Entidad = lstEntidad.Find(Function(x) x.id = pro.entidad_id)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the rows on each call. neto comes from the net-account journal lines, and each tax
    ''' line adds to its own column. For example, neto 1000 with tax lines of 210 and 30 gives total
    ''' 1240.
    ''' </summary>
    Public Function IvaCompraSource() As DataTable
        If table.Columns.Count = 0 Then
            CrearColumnasFijas()
        End If
        table.Rows.Clear()
        Dim r As DataRow
        ' One row per proceso_id, taken from its first journal line and ordered by due date, then
        ' by the last 8 characters of v_ivaComprob. CargarDatosFijos fills in v_ivaComprob for
        ' this call before the sort runs.
        Dim primeros As List(Of oLibroDiario) = (From lin As oLibroDiario In lstDiarioIva
                                                 Group By lin.proceso_id Into Group
                                                 Select Group.First).ToList
        primeros.ForEach(Sub(x) CargarDatosFijos(x))
        For Each l As oLibroDiario In (From lin As oLibroDiario In primeros
                                       Order By lin.vencimiento, Right(lin.v_ivaComprob, 8)
                                       Select lin).ToList
            r = table.NewRow

            CargarDatosFijos(l)

            ' Card settlements never set Entidad, so their CUIT cell is left empty.
            r("cuitOdni") = If(l.Entidad Is Nothing, "", l.Entidad.cuitOdni)
            r("Fecha") = l.Fecha
            r("v_ivaComprob") = l.v_ivaComprob
            r("v_ivaNombre") = l.v_ivaNombre
            r("neto") = l.neto
            ' ColumnasImpuestos may add columns to table while this row is being filled, so it
            ' must run before the row is added.
            l.total = l.neto + ColumnasImpuestos(r, l.proceso_id)
            r("total") = l.total
            table.Rows.Add(r)
        Next
        Return table
    End Function

    Private Sub CrearColumnasFijas()
        table.Columns.Add("Fecha", GetType(Date))
        table.Columns.Add("v_ivaComprob", GetType(String))
        table.Columns.Add("v_ivaNombre", GetType(String))
        table.Columns.Add("cuitOdni", GetType(String))
        table.Columns.Add("neto", GetType(Decimal))
        table.Columns.Add("total", GetType(Decimal))
    End Sub

    ''' <summary>
    ''' Picks the source document by priority: invoice first, then card settlement, then expense.
    ''' Exit Sub stops at the first match. Fecha starts as the due date and stays so when no
    ''' document matches the process.
    ''' </summary>
    Private Sub CargarDatosFijos(l As oLibroDiario)
        l.Fecha = l.vencimiento
        Dim f = lstFacturas.Find(Function(x) x.proceso_id = l.proceso_id)
        If f IsNot Nothing Then
            l.v_ivaComprob = f.vAbreviacionTipoFac & " " & f.tipo & " " & f.nro_factura
            l.Entidad = lstProveedores.Find(Function(x) x.entidad_id = f.entidad_id).Entidad
            l.v_ivaNombre = lstProveedores.Find(Function(x) x.entidad_id = f.entidad_id).razon_social
            ' neto is the sum of debe minus haber over this process's journal lines in the invoice
            ' net account or any expense or service net account. For example, lines with debe 100
            ' and haber 20 give 80.
            l.neto = lstLibroDiario.FindAll(Function(x) x.proceso_id = l.proceso_id AndAlso (x.cuenta_id = factura.v_cuentaNeto.id _
                                           Or gasto.v_cuentasNeto.Exists(Function(y) y.id = x.cuenta_id) _
                                           Or servicio.v_cuentasNeto.Exists(Function(z) z.id = x.cuenta_id))).Sum(Function(x) x.debe - x.haber)
            l.Fecha = f.fecha
            Exit Sub
        End If
        Dim liq = lstLiquidaciones.Find(Function(x) x.proceso_id = l.proceso_id)
        If liq IsNot Nothing Then
            l.v_ivaComprob = "Liq " & liq.nro_liquidacion
            l.v_ivaNombre = liq.Tarjeta.nombre
            ' A settlement line counts as net when its account is the settlement's net account or
            ' that account's parent, or when it shares the same parent.
            l.neto = lstLibroDiario.FindAll(Function(x) x.proceso_id = l.proceso_id _
                                           AndAlso (x.cuenta_id = liq.v_cuentaNeto.id Or x.cuenta_id = liq.v_cuentaNeto.madre_id Or x.madre_id = liq.v_cuentaNeto.madre_id) _
                                           ).Sum(Function(x) x.debe - x.haber)
            l.Fecha = liq.fecha
            Exit Sub
        End If
        Dim g = lstGastos.Find(Function(x) x.proceso_id = l.proceso_id)
        If g IsNot Nothing Then
            l.v_ivaComprob = "Fc " & g.tipo & " " & g.comprobante
            l.Entidad = lstProveedores.Find(Function(x) x.id = g.proveedor_id).Entidad
            l.v_ivaNombre = lstProveedores.Find(Function(x) x.id = g.proveedor_id).razon_social
            l.neto = lstLibroDiario.FindAll(Function(x) x.proceso_id = l.proceso_id _
                                            AndAlso (gasto.v_cuentasNeto.Exists(Function(y) y.id = x.cuenta_id) _
                                           Or servicio.v_cuentasNeto.Exists(Function(z) z.id = x.cuenta_id))).Sum(Function(x) x.debe - x.haber)
            l.Fecha = g.fecha
        End If
    End Sub

    ''' <summary>
    ''' Sums debe minus haber for every VAT line of the process and spreads the amounts into
    ''' per-account columns of the row.
    ''' </summary>
    Private Function ColumnasImpuestos(ByRef r As DataRow, proceso_id As Integer) As Decimal
        Dim total As Decimal = 0
        Dim nombreCol As String
        For Each l As oLibroDiario In lstDiarioIva.Where(Function(lin) lin.proceso_id = proceso_id).ToList
            ' The column name comes from the account description, with spaces turned into
            ' underscores and dots, percent signs and commas removed. For example, "IVA 21%"
            ' becomes v_IVA_21. Accounts whose descriptions normalize to the same text share one
            ' column.
            nombreCol = l.Cuenta.descripcion.Replace(" ", "_").Replace(".", "").Replace("%", "").Replace(",", "")
            If table.Columns.IndexOf("v_" & nombreCol) < 0 Then
                ' lstCuentas gets an account only when its column is first created, so it lists
                ' the dynamic columns in creation order.
                lstCuentas.Add(l.Cuenta)
                table.Columns.Add("v_" & nombreCol, GetType(Decimal))
            End If
            ' A newly created column holds DBNull in this row, so the first amount is assigned.
            ' Later lines of the same account in the same process are added to it.
            If r("v_" & nombreCol) Is DBNull.Value Then
                r("v_" & nombreCol) = l.debe - l.haber
            Else
                r("v_" & nombreCol) += l.debe - l.haber
            End If

            total += l.debe - l.haber
        Next
        Return total
    End Function
    ''' <summary>
    ''' Loads the reconciled VAT lines and their related lists, then fills display fields on every
    ''' line, not just the first line per process. Here neto comes from the document's own total
    ''' instead of from journal sums, and the same invoice, settlement, expense priority applies.
    ''' </summary>
    Public Sub BuscarComprobantes(Desde As Date, Hasta As Date)
        lstDiarioIva = oLibroDiario.FillIvaConciliados(Desde, Hasta)
        CargaListas()

        For Each l As oLibroDiario In lstDiarioIva
            Dim f = lstFacturas.Find(Function(x) x.proceso_id = l.proceso_id)
            If f IsNot Nothing Then
                l.Fecha = f.fecha
                l.v_ivaComprob = f.vAbreviacionTipoFac & " " & f.tipo & " " & f.nro_factura
                l.neto = f.v_TotalFacturaBruto
                ' Unlike CargarDatosFijos, the entity is looked up directly in lstEntidad by the
                ' invoice's entidad_id, not through the supplier.
                l.Entidad = lstEntidad.Find(Function(x) x.id = f.entidad_id)
                l.v_ivaNombre = lstProveedores.Find(Function(x) x.entidad_id = f.entidad_id).razon_social
            Else
                Dim liq = lstLiquidaciones.Find(Function(x) x.proceso_id = l.proceso_id)
                If liq IsNot Nothing Then
                    l.Fecha = liq.fecha
                    l.v_ivaComprob = "Liq " & liq.nro_liquidacion
                    l.v_ivaNombre = liq.Tarjeta.nombre
                    l.neto = liq.v_TotalNeto
                    l.Fecha = liq.fecha
                Else
                    Dim g = lstGastos.Find(Function(x) x.proceso_id = l.proceso_id)
                    If g IsNot Nothing Then
                        l.Fecha = g.fecha
                        l.v_ivaComprob = "Fc " & g.tipo & " " & g.comprobante
                        l.Entidad = lstProveedores.Find(Function(x) x.id = g.proveedor_id).Entidad
                        l.v_ivaNombre = lstProveedores.Find(Function(x) x.id = g.proveedor_id).razon_social
                        l.neto = g.vTotalNeto
                        l.Fecha = g.fecha
                    End If
                End If
            End If
        Next
    End Sub

End Class
