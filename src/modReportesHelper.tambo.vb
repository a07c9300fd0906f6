' Fills a Telerik product, service and work sales report for a date range. It loads sales lines,
' then loads their invoices, products, work prices, works and line prices in batches by id, and
' links them back onto each line through dictionaries. It builds category, brand, seller, branch
' and item lists for the report's multi-value parameters, selecting every entry by default. It
' then merges products, works and concept lines into one list that is bound to the report table.
' Option Compare Text makes the string comparison against "NOTA DE CREDITO" ignore case.
Option Compare Text

Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modEntidad
Imports modFunciones
Imports modRecursos
Imports MySql.Data.MySqlClient

Partial Public Class rptProductoServiciosTrabajos
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Passes 0 as the branch or seller id when none is given. A null conciliados shows the "all
    ''' operations" caption.
    ''' </summary>
    Private Sub CargarDatosOriginal(ByVal desde As Date, ByVal hasta As Date, Optional ByVal sucursal As sucursal = Nothing, Optional ByVal conciliados As Boolean? = Nothing,
                                        Optional Vendedor As usuario = Nothing, Optional filtrarPorHora As Boolean = False, Optional lstRubros As List(Of rubro) = Nothing)

        'TRAE DATOS DE LA BASE A LAS CLASES DE NEGOCIO
        Me.Name = "ProductoServiciosTrabajos_" & desde.ToString("yyyyMMdd") & "_" & hasta.ToString("yyyyMMdd")

        ' The logo comes from the session's branch, not from the sucursal argument.
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        ' Format "g" adds the short time to each date, so the caption shows the hour limits when
        ' filtering by hour.
        If filtrarPorHora Then
            txtFechas.Value = "Desde: " & desde.ToString("g") & " Hasta: " & hasta.ToString("g") & vbNewLine
        Else
            txtFechas.Value = "Desde: " & desde.ToShortDateString() & " Hasta: " & hasta.ToShortDateString() & vbNewLine
        End If

        ' For a Boolean? set to Nothing, both If tests are false, so Nothing reaches the Else
        ' branch. True adds no caption line.
        If conciliados Then
        ElseIf Not conciliados Then
            txtFechas.Value &= vbNewLine & "Operaciones de Prueba "
        Else
            txtFechas.Value &= vbNewLine & "Todas las Operaciones "
        End If

        Dim lsucid As Integer = 0
        If Sucursal IsNot Nothing Then
            ' The branch text is appended right after the previous caption text with no separator.
            txtFechas.Value = txtFechas.Value & Sucursal.v_EmpresaSucursal
            lsucid = Sucursal.id
        End If


        'VENDEDOR
        Dim lvenID As Integer = 0
        If Vendedor IsNot Nothing Then lvenID = Vendedor.id

        Dim dtFechaImpresion As Date = ClsMain.FechaHora
        Me.txtImpresion.Value = "Impresión: " & dtFechaImpresion.ToShortDateString() & " " & dtFechaImpresion.ToShortTimeString

        ' Every later collection is derived from these lines, so an empty result leads to empty
        ' parameter lists and the message at the end.
        Dim _list = factura_linea.FillListVentasByFilter(ClsVariablesSesion.Instancia.getConn, desde, hasta, filtrarPorHora, lvenID, lstRubros, lsucid, conciliados, False, True)

        ' Distinct makes each invoice fetch once, even when it has several lines.
        Dim lstFacturaIDs As List(Of Integer) = _list.Select(Function(x) x.factura_id).Distinct.ToList

        Dim lstFacturas As List(Of factura) = factura.FillListByIds(lstFacturaIDs, ClsVariablesSesion.Instancia.getConn)

        Dim lstProdIDs As List(Of Integer) = _list.Select(Function(x) x.producto_id).Distinct().ToList

        Dim lstProductos As List(Of producto) = producto.FillListByIds(lstProdIDs, ClsVariablesSesion.Instancia.getConn)

        Dim lstTrabajoPrecioIDs As List(Of Integer) = _list.Select(Function(x) x.trabajo_precio_id).Distinct().ToList

        Dim lstTrabajoPrecios As List(Of trabajo_precio) = trabajo_precio.FillListByIds(lstTrabajoPrecioIDs, ClsVariablesSesion.Instancia.getConn)


        ' Works are found through the loaded work prices, not directly from the lines, so each
        ' work is fetched once and attached to its price below.
        Dim lstTrabajoIDs As List(Of Integer) = lstTrabajoPrecios.Select(Function(x) x.trabajo_id).Distinct().ToList
        Dim lstTrabajos As List(Of trabajo) = trabajo.FillListByIds(lstTrabajoIDs, ClsVariablesSesion.Instancia.getConn)

        For Each tp As trabajo_precio In lstTrabajoPrecios
            tp.Trabajo = lstTrabajos.Find(Function(x) x.id = tp.trabajo_id)
        Next


        ' There is no Distinct here because each sales line has its own id.
        Dim lstFacturasLineaIDs As List(Of Integer) = _list.Select(Function(x) x.id).ToList
        Dim lst_Factura_Linea_Precio As List(Of factura_linea_precio) = factura_linea_precio.FillListByFacturaLineaIDS(lstFacturasLineaIDs, ClsVariablesSesion.Instancia.getConn)

        ' ToDictionary throws on duplicate ids, so each batch load must return at most one row per
        ' id.
        Dim dicFacturas As Dictionary(Of Integer, factura) = lstFacturas.ToDictionary(Function(x) x.id)
        Dim dicProductos As Dictionary(Of Integer, producto) = lstProductos.ToDictionary(Function(x) x.id)
        Dim dicTrabajoPrecio As Dictionary(Of Integer, trabajo_precio) = lstTrabajoPrecios.ToDictionary(Function(x) x.id)


        ' dicFacturas is indexed without a check, so every line's factura_id must be among the
        ' invoices loaded above.
        For Each fln As factura_linea In _list
            fln.Factura = dicFacturas(fln.factura_id)

            fln.lst_Factura_Linea_Precio = lst_Factura_Linea_Precio.FindAll(Function(x) x.factura_linea_id = fln.id)

            ' A credit note that is a return flips quantity and discount, so a return of 2 units at
            ' 100 becomes -2 at 100 and subtracts from the totals. A credit note that is not a
            ' return keeps its values but counts 0 units.
            If fln.Factura.tipo_factura = "NOTA DE CREDITO" Then
                If fln.Factura.vEsDevolucion Then
                    fln.cantidad = fln.cantidad * -1
                    fln.bonificacion = fln.bonificacion * -1
                    fln.npCantidad = fln.cantidad
                Else
                    fln.npCantidad = 0
                End If
            Else
                fln.npCantidad = fln.cantidad
            End If
            ' A trabajo_precio_id or producto_id of 0 means the line has none, and ContainsKey
            ' skips ids that the batch load did not return.
            If fln.trabajo_precio_id > 0 AndAlso dicTrabajoPrecio.ContainsKey(fln.trabajo_precio_id) Then
                fln.TrabajoPrecio = dicTrabajoPrecio(fln.trabajo_precio_id)
            End If
            If fln.producto_id > 0 AndAlso dicProductos.ContainsKey(fln.producto_id) Then
                fln.Producto = dicProductos(fln.producto_id)
            End If
        Next

        'RUBROS

        Dim lstRub As New List(Of rubro)

        '#Rubros Productos
        lstRub.AddRange(lstProductos.GroupBy(Function(p) p.rubro_id, Function(rubro_id, a) New With {.rubro_id = rubro_id, .Group = a}).Select(Function(a) a.Group.First().Rubro).ToList)

        '#Rubros Trabajos
        lstRub.AddRange(_list.Where(Function(l) l.TrabajoPrecio IsNot Nothing).GroupBy(Function(l) l.TrabajoPrecio.Trabajo.rubro_id, Function(rubro_id, a) New With {.rubro_id = rubro_id, .Group = a}).Select(Function(a) a.Group.First().TrabajoPrecio.Trabajo.Rubro).ToList())

        If Not lstRub.Exists(Function(x) x.id = 0) Then
            Dim srub As New rubro With {.id = 0, .descripcion = "Sin Rubro"}
            lstRub.Add(srub)
        End If

        ' The parameter named parImporte is filled with the company's branches that have
        ' prod_serv_trab set.
        Dim parSuc As ReportParameter = Me.ReportParameters("parImporte")

        parSuc.AvailableValues.ValueMember = "id"
        parSuc.AvailableValues.DisplayMember = "descripcion"

        Dim lstSucAv = ClsVariablesSesion.Instancia.Empresa.Sucursales.FindAll(Function(s) s.prod_serv_trab = True)
        parSuc.AvailableValues.DataSource = lstSucAv

        Dim parrubro As ReportParameter = Me.ReportParameters("parRubro")

        parrubro.AvailableValues.ValueMember = "id"
        parrubro.AvailableValues.DisplayMember = "v_NombreRubrosPadres"

        ' Categories from products and from works can repeat, so they are grouped by id, the first
        ' of each is kept, and the result is sorted by v_NombreRubrosPadres.
        parrubro.AvailableValues.DataSource = lstRub.GroupBy(Function(l) l.id, Function(id, a) New With {.id = id, .Group = a}).Select(Function(a) a.Group.First()).OrderBy(Function(First) First.v_NombreRubrosPadres).ToList()

        ' The value lists every distinct category id, so all categories start selected.
        parrubro.Value = lstRub.GroupBy(Function(l) l.id, Function(id, a) New With {.id = id, .Group = a}).Select(Function(a) a.Group.First().id).ToList()

        'PRODUCTOS
        Dim lstMar As New List(Of marca)

        ' The TRABAJOS entry is added only when there are active work categories. Its id is left
        ' at the default.
        If ClsEnumerados.Instancia.lstTrabajoCategoriaActivas.Any Then
            Dim st As New marca With {.descripcion = "TRABAJOS"}

            lstMar.Add(st)
        End If
        Dim smar As marca
        smar = New marca With {.id = 0, .descripcion = ""}
        lstMar.Add(smar)
        ' One brand is added per distinct marca_id among the loaded products, taken from the first
        ' product in each group.
        For Each mar As marca In lstProductos.GroupBy(Function(l) l.marca_id, Function(marca_id, a) New With {.marca_id = marca_id, .Group = a}).Select(Function(a) a.Group.First().MarKa).ToList
            lstMar.Add(mar)
        Next

        'CONCEPTOS
        Dim sIdConceptos As Integer = Integer.MaxValue

        If _list.Exists(Function(l) l.producto_id = 0 And l.producto_stk_id = 0 And l.servicio_id > 0) Then
            Dim sc As New marca With {.id = sIdConceptos, .descripcion = "CONCEPTOS"}
            lstMar.Add(sc)
        End If

        Dim parmarca As ReportParameter = Me.ReportParameters("parMarca")

        parmarca.AvailableValues.ValueMember = "id"
        parmarca.AvailableValues.DisplayMember = "descripcion"

        ' Sorting by description puts the blank entry first. The value selects every brand id.
        parmarca.AvailableValues.DataSource = lstMar.OrderBy(Function(l) l.descripcion).ToList()
        parmarca.Value = lstMar.Select(Function(l) l.id).ToList()

        'VENDEDORES
        Dim parven As ReportParameter = Me.ReportParameters("parVendedor")

        parven.AvailableValues.ValueMember = "id"
        parven.AvailableValues.DisplayMember = "ApeyNom"

        ' Sellers are the distinct invoice users of the loaded lines, sorted by ApeyNom.
        parven.AvailableValues.DataSource = _list.GroupBy(Function(l) l.Factura.usuario_id, Function(usuario_id, a) New With {.usuario_id = usuario_id, .Group = a}).Select(Function(a) a.Group.First().Factura.Usuario).OrderBy(Function(usu) usu.ApeyNom).ToList()
        parven.Value = _list.GroupBy(Function(l) l.Factura.usuario_id, Function(usuario_id, a) New With {.usuario_id = usuario_id, .Group = a}).Select(Function(a) a.Group.First().Factura.Usuario.id).ToList()
        ' The seller parameter is hidden when a specific seller was passed in.
        parven.Visible = lvenID = 0

        ' The "P" and "T" prefixes keep product and work ids apart in the item parameter. For
        ' example, product 5 becomes "P5" and work price 5 becomes "T5". A returned line of -2
        ' units at a discounted price of 100 gives an importe of -200.
        Dim lstPro = (From p In lstProductos
                      Join l In _list
                      On p.id Equals l.producto_id
                      Select New With {.tipo = "Productos", .sucursal_id = l.Factura.sucursal_id, .sucursal = l.Factura.Sucursal.nombre, .rubro_id = p.rubro_id, .id = "P" & l.producto_id, .cod_bar = l.cod_bar, .descripcion = p.descripcion, .cantidad = If(l.producto_id = 0 AndAlso l.producto_stk_id = 0 AndAlso l.servicio_id > 0, 0, l.npCantidad), .precio = l.precio, .importe = l.cantidad * l.v_PrecioBonificado, .importeNeto = l.vSubtotalMenosPromocionFactura, .marca_id = p.marca_id, .usuario_id = l.Factura.usuario_id}).ToList()

        ' Works have no brand, so marca_id is 0 here, which matches the blank brand entry.
        Dim lstTrb = (From tp As trabajo_precio In lstTrabajoPrecios
                      Join l As factura_linea In _list
                      On tp.id Equals l.trabajo_precio_id
                      Select New With {.tipo = "Trabajos", .sucursal_id = l.Factura.sucursal_id, .sucursal = l.Factura.Sucursal.nombre, .rubro_id = tp.Trabajo.rubro_id, .id = "T" & l.trabajo_precio_id, .cod_bar = l.cod_bar, .descripcion = tp.observacion, .cantidad = l.npCantidad, .precio = l.precio, .importe = l.cantidad * l.v_PrecioBonificado, .importeNeto = l.vSubtotalMenosPromocionFactura, .marca_id = 0, .usuario_id = l.Factura.usuario_id}).ToList()

        ' The If condition repeats the Where filter, so concept rows always show quantity 0. Since
        ' producto_id is 0, every concept row gets the id "P0" and appears as a single entry in
        ' the item parameter.
        Dim lstSSP = (From l In _list
                      Where l.producto_id = 0 And l.producto_stk_id = 0 And l.servicio_id > 0
                      Select New With {.tipo = "Conceptos", .sucursal_id = l.Factura.sucursal_id, .sucursal = l.Factura.Sucursal.nombre, .rubro_id = 0, .id = "P" & l.producto_id, .cod_bar = l.cod_bar, .descripcion = "CONCEPTOS", .cantidad = If(l.producto_id = 0 And l.producto_stk_id = 0 And l.servicio_id > 0, 0, l.npCantidad), .precio = l.precio, .importe = l.cantidad * l.v_PrecioBonificado, .importeNeto = l.vSubtotalMenosPromocionFactura, .marca_id = sIdConceptos, .usuario_id = l.Factura.usuario_id}).ToList()

        ' lista is the same list object as lstPro, so the AddRange calls append into it. That
        ' works because the three queries declare the same properties in the same order, so they
        ' share one anonymous type.
        Dim lista = lstPro
        lista.AddRange(lstTrb)
        lista.AddRange(lstSSP)

        Dim parprod As ReportParameter = Me.ReportParameters("parConceptos")

        parprod.AvailableValues.ValueMember = "id"
        parprod.AvailableValues.DisplayMember = "desc"

        ' Items are grouped by their prefixed id and shown as tipo and descripcion joined by a
        ' hyphen, for example "Trabajos-" followed by the work price's observacion.
        parprod.AvailableValues.DataSource = lista.GroupBy(Function(l) l.id, Function(id, a) New With {.id = id, .Group = a}).Select(Function(a) New With {.desc = a.Group.First().tipo & "-" & a.Group.First().descripcion, .id = a.Group.First().id}).OrderBy(Function(a) a.desc).ToList()
        parprod.Value = lista.GroupBy(Function(l) l.id, Function(id, a) New With {.id = id, .Group = a}).Select(Function(a) a.Group.First().id).ToList()
        ' The message only informs the user. The empty list is still bound on the next line.
        If lista.Count = 0 Then MessageBox.Show("No se encontraron resultados con los parametros de búsqueda seleccionados.", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.ctbProductoVenta.DataSource = lista

    End Sub


End Class
