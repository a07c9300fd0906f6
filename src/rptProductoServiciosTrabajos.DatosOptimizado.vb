' Builds the data for a sales report of products, works and concepts over a date range, and fills
' the report's filter parameters from that data. It loads the sale lines first. It then fetches
' their invoices, products, work prices, works and line sub-prices in batches by id. These are
' joined back onto the lines through id-keyed dictionaries, because the row queries further down
' read navigation properties such as Factura.Sucursal and TrabajoPrecio.Trabajo. Rows of the three
' kinds are merged into one list and bound to the table, and the list also feeds the parConceptos
' options. Option Compare Text makes every string comparison here case-insensitive, including the
' credit-note type test.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones
Partial Public Class rptProductoServiciosTrabajos
    Inherits Telerik.Reporting.Report


    Private Sub CargarDatosOptimizado(desde As DateTime, hasta As DateTime, sucursal As sucursal, conciliados As Boolean?, Vendedor As usuario, filtrarPorHora As Boolean, lstRubros As List(Of rubro), filtrarEnCodigo As Boolean, avisarSinResultados As Boolean)
        ' The report name ends with both dates in yyyyMMdd form, so each range produces a distinct
        ' name.
        Me.Name = "ProductoServiciosTrabajos_" + desde.ToString("yyyyMMdd") + "_" + hasta.ToString("yyyyMMdd")

        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        ' With an hour filter the range shows date and short time ("g"); otherwise only the short
        ' dates are shown.
        If filtrarPorHora Then
            txtFechas.Value = "Desde: " & desde.ToString("g") & " Hasta: " & hasta.ToString("g") & vbNewLine
        Else
            txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbNewLine
        End If

        ' For a Nullable Boolean, Nothing = True yields Nothing, which counts as false. So Nothing
        ' skips the first two branches and prints "Todas las Operaciones", True adds nothing, and
        ' False prints "Operaciones de Prueba".
        If conciliados = True Then
            'nada
        ElseIf conciliados = False Then
            txtFechas.Value &= vbNewLine & "Operaciones de Prueba "
        Else
            txtFechas.Value &= vbNewLine & "Todas las Operaciones "
        End If

        ' Stays 0 when no branch is given, and that value is passed on to the sale-line query.
        Dim sucursalId As Integer = 0
        If sucursal IsNot Nothing Then
            txtFechas.Value &= sucursal.v_EmpresaSucursal
            sucursalId = sucursal.id
        End If

        Dim iVendedor = 0
        If Vendedor IsNot Nothing Then iVendedor = Vendedor.id

        ' The printed time comes from ClsMain.FechaHora, not from the local clock.
        Dim dtmFechaHoraFin = ClsMain.FechaHora

        txtImpresion.Value = "Impresión: " & dtmFechaHoraFin.ToShortDateString & " " & dtmFechaHoraFin.ToShortTimeString

        Dim lstFacturaLinea = modEntities.factura_linea.FillListVentasByFilter(ClsVariablesSesion.Instancia.getConn, desde, hasta, filtrarPorHora, iVendedor, lstRubros, sucursalId, conciliados, False, True)

        Dim conn = ClsVariablesSesion.Instancia.getConn

        ' CargarPorLotes receives the ids and a loader for one list of ids. Each batch becomes an
        ' IN clause, e.g. ids 4, 9 and 12 give "i.Id IN (4,9,12)".
        Dim lstFacturas = CargarPorLotes(Of factura)(lstFacturaLinea.Select(Function(x) x.factura_id), Function(lstItemsIn As List(Of Integer)) factura.FillList(conn, "i.Id IN (" & String.Join(",", lstItemsIn) & ")", ""))

        Dim lstProductoServicios = CargarPorLotes(Of producto)(lstFacturaLinea.Select(Function(x) x.producto_id), Function(lstItemsIn As List(Of Integer)) producto.FillList(conn, "i.Id IN (" & String.Join(",", lstItemsIn) & ")", "")).OrderBy(Function(x) x.id).ToList

        Dim lstTrabajosPrecios = CargarPorLotes(Of trabajo_precio)(lstFacturaLinea.Select(Function(x) x.trabajo_precio_id), Function(lstItemsIn As List(Of Integer)) trabajo_precio.FillList(conn, "i.Id IN (" & String.Join(",", lstItemsIn) & ")", "")).OrderBy(Function(x) x.id).ToList

        'Trabajos
        Dim lstTrabajosPreciosTrabajos = CargarPorLotes(Of trabajo)(lstTrabajosPrecios.Select(Function(x) x.trabajo_id), Function(lstItemsIn As List(Of Integer)) trabajo.FillList(conn, "i.Id IN (" & String.Join(",", lstItemsIn) & ")", "")).ToDictionary(Function(x) x.id)


        'le METO EL TRABAJO AL TRABAJO PRECIO
        For Each trabajoPrecio As trabajo_precio In lstTrabajosPrecios
            ' Work prices whose work was not loaded get Nothing instead of raising a missing-key
            ' error.
            trabajoPrecio.Trabajo = If(lstTrabajosPreciosTrabajos.ContainsKey(trabajoPrecio.trabajo_id), lstTrabajosPreciosTrabajos.Item(trabajoPrecio.trabajo_id), Nothing)
        Next


        ' A lookup rather than a dictionary, because a line can have several sub-prices. A line
        ' with none yields an empty sequence, so the list assignment below gets an empty list.
        Dim lstFacturaLineaSubPrecio = CargarPorLotes(Of factura_linea_precio)(lstFacturaLinea.Select(Function(x) x.id), Function(lstItemsIn As List(Of Integer)) factura_linea_precio.FillList(conn, "i.factura_linea_id IN (" & String.Join(",", lstItemsIn) & ")", "")).ToLookup(Function(x) x.factura_linea_id)
        Dim lstFacturasDic = lstFacturas.ToDictionary(Function(x) x.id)
        Dim lstProductoServiciosDic = lstProductoServicios.ToDictionary(Function(x) x.id)
        Dim lstTrabajosPrecioDic = lstTrabajosPrecios.ToDictionary(Function(x) x.id)


        ' Branches, users and currencies come from the cached enumerations, keyed by id for
        ' constant-time linking.
        Dim dicSucursales = PrimeroPorId(Of sucursal)(ClsEnumerados.Instancia.lst_Sucursal, Function(x) x.id)
        Dim dicUsuarios = PrimeroPorId(Of usuario)(ClsEnumerados.Instancia.lst_Usuario, Function(x) x.id)
        Dim dicMonedas = PrimeroPorId(Of moneda)(ClsEnumerados.Instancia.lst_Moneda, Function(x) x.id)

        For Each rFac As factura In lstFacturas
            ' The Sucursal and Usuario navigation properties are set only for a positive id found
            ' in the cache; otherwise they keep whatever value they had.
            If rFac.sucursal_id > 0 AndAlso dicSucursales.ContainsKey(rFac.sucursal_id) Then
                rFac.Sucursal = dicSucursales.Item(rFac.sucursal_id)
            End If
            If rFac.usuario_id > 0 AndAlso dicUsuarios.ContainsKey(rFac.usuario_id) Then
                rFac.Usuario = dicUsuarios.Item(rFac.usuario_id)
            End If
        Next

        ' A single empty work price shared by every line without one. It is created on the first
        ' such line, so lines are not left with TrabajoPrecio unset.
        Dim trabajoDefault As trabajo_precio = Nothing

        For Each x As factura_linea In lstFacturaLinea
            ' Indexing the dictionary directly requires that every line's invoice was loaded; a
            ' missing id raises KeyNotFoundException.
            x.Factura = lstFacturasDic(x.factura_id)

            x.lst_Factura_Linea_Precio = lstFacturaLineaSubPrecio(x.id).ToList

            If x.moneda_id > 0 AndAlso dicMonedas.ContainsKey(x.moneda_id) Then
                x.Moneda = dicMonedas.Item(x.moneda_id)
            End If

            If x.trabajo_precio_id <= 0 Then
                If trabajoDefault Is Nothing Then
                    trabajoDefault = New trabajo_precio
                End If
                x.TrabajoPrecio = trabajoDefault
            End If

            ' Option Compare Text makes this match case-insensitive. On a credit note that is a
            ' return, quantity and discount are negated so the report subtracts the sale. For
            ' example, 3 units at 100 with 20 off become -3 at 100 with -20 off, and cantidad *
            ' v_PrecioBonificado turns -280. A credit note that is not a return counts 0 units.
            ' This must run before the report rows are built, because they read cantidad and
            ' precio.
            If x.Factura.tipo_factura = "NOTA DE CREDITO" Then
                If x.Factura.vEsDevolucion Then
                    x.cantidad *= -1
                    x.bonificacion *= -1
                    x.npCantidad = x.cantidad
                Else
                    x.npCantidad = 0
                End If
            Else
                ' Every type other than a credit note counts its quantity unchanged.
                x.npCantidad = x.cantidad
            End If

            ' Lines with a real work price replace any earlier value with the loaded one, keyed by
            ' trabajo_precio_id.
            If x.trabajo_precio_id > 0 AndAlso lstTrabajosPrecioDic.ContainsKey(x.trabajo_precio_id) Then
                x.TrabajoPrecio = lstTrabajosPrecioDic.Item(x.trabajo_precio_id)
            End If
            If x.producto_id > 0 AndAlso lstProductoServiciosDic.ContainsKey(x.producto_id) Then
                x.Producto = lstProductoServiciosDic.Item(x.producto_id)

            End If

        Next

        ' The incoming rubro filter was already used by the sale-line query. From here the
        ' variable holds only the rubros found in the loaded products and works.
        lstRubros = New List(Of rubro)

        lstRubros.AddRange((From p As producto In lstProductoServicios
                                Group By p.rubro_id Into Group
                            Select Group.First.Rubro).ToList)

        lstRubros.AddRange((From l As factura_linea In lstFacturaLinea
                                Group By l.TrabajoPrecio.Trabajo.rubro_id Into Group
                            Select Group.First.TrabajoPrecio.Trabajo.Rubro).ToList)

        ' A "Sin Rubro" entry with id 0 is added only when no rubro with id 0 exists, so rows
        ' whose rubro is 0 still have a matching option.
        If lstRubros.Exists(Function(x) (x.id = 0)) = False Then
            Dim rubroSinRubro As New rubro
            rubroSinRubro.id = 0
            rubroSinRubro.descripcion = "Sin Rubro"
            lstRubros.Add(rubroSinRubro)
        End If

        With ReportParameters("parImporte")
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "descripcion"
            ' FindAll with a predicate that is always true returns a new list holding every branch
            ' of the company.
            Dim lst As List(Of sucursal) = ClsVariablesSesion.Instancia.Empresa.Sucursales.FindAll(Function(s) True)
            .AvailableValues.DataSource = lst
        End With

        ' Options are de-duplicated by id and sorted by the parent-rubro name. Value lists every
        ' id, so all rubros start selected.
        With ReportParameters("parRubro")
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "v_NombreRubrosPadres"
            .AvailableValues.DataSource = (From l In lstRubros
                                                Group By l.id Into Group
                                            Select Group.First
                                                ).OrderBy(Function(First) First.v_NombreRubrosPadres).ToList
            .Value = (From l In lstRubros
                          Group By l.id Into Group
                      Select Group.First.id).ToList
        End With

        ' "TRABAJOS" is offered only when active work categories exist.
        Dim lstMarca As New List(Of marca)
        If ClsEnumerados.Instancia.lstTrabajoCategoriaActivas.Any Then
            Dim trabajo As New marca
            trabajo.descripcion = "TRABAJOS"
            lstMarca.Add(trabajo)
        End If

        ' The entry with id 0 matches work rows, which are built with marca 0.
        Dim marcaEmpty As New marca
        marcaEmpty.id = 0
        marcaEmpty.descripcion = ""
        lstMarca.Add(marcaEmpty)
        For Each m As marca In (From l In lstProductoServicios
                                   Group By l.marca_id Into Group
                               Select Group.First.MarKa).ToList
            lstMarca.Add(m)
        Next

        ' Integer.MaxValue is the marca id given to concept rows below, so the "CONCEPTOS" option
        ' selects them. The option is added only when a line has no product, no stock product and
        ' a positive service id.
        Dim idConceptos As Integer = Integer.MaxValue
        If lstFacturaLinea.Exists(Function(l) (l.producto_id = 0 And l.producto_stk_id = 0 And l.servicio_id > 0)) Then
            Dim marcaConcepto As New marca
            marcaConcepto.id = idConceptos
            marcaConcepto.descripcion = "CONCEPTOS"
            lstMarca.Add(marcaConcepto)
        End If

        'parMarca
        With ReportParameters("parMarca")
            ' Options are sorted by description, and Value holds every id, so all marcas start
            ' selected.
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "descripcion"
            .AvailableValues.DataSource = lstMarca.OrderBy(Function(l) l.descripcion).ToList
            .Value = (From l In lstMarca
                          Select l.id).ToList
        End With

        'parVendedor
        With ReportParameters("parVendedor")
            ' Vendors are taken from the invoices actually loaded, de-duplicated by usuario_id.
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "ApeyNom"
            .AvailableValues.DataSource = (From l In lstFacturaLinea
                                                Group By l.Factura.usuario_id Into Group
                                            Select Group.First.Factura.Usuario
                                                   ).OrderBy(Function(Usuario) Usuario.ApeyNom).ToList
            .Value = (From l In lstFacturaLinea
                         Group By l.Factura.usuario_id Into Group
                      Select Group.First.Factura.Usuario.id).ToList
            ' The vendor parameter is hidden when a vendor was passed in, since the data is
            ' already limited to that vendor.
            .Visible = iVendedor = 0
        End With


        ' Each row's amount is cantidad times the discounted price, after any credit-note sign
        ' change. A product line that also matches the concept condition gets quantity 0 here.
        Dim lstExp_Producto = (From p As producto In lstProductoServicios
                               Join l As factura_linea In lstFacturaLinea On p.id Equals l.producto_id
                               Select New FilaProductoVenta(Of String, Integer, String, Integer, String, String, String, Decimal, Decimal, Decimal, Decimal, Integer, Integer)("Productos", l.Factura.sucursal_id, l.Factura.Sucursal.nombre, p.rubro_id, "P" & l.producto_id, l.cod_bar, p.descripcion, If(l.producto_id = 0 AndAlso l.producto_stk_id = 0 AndAlso l.servicio_id > 0, 0, l.npCantidad), l.precio, l.cantidad * l.v_PrecioBonificado, l.vSubtotalMenosPromocionFactura, p.marca_id, l.Factura.usuario_id)).ToList
        ' Work rows take their rubro from the linked work and use marca 0. The description comes
        ' from the work price's observation.
        Dim lstExp_Tarbajo = (From tr As trabajo_precio In lstTrabajosPrecios
                              Join l As factura_linea In lstFacturaLinea On tr.id Equals l.trabajo_precio_id
                              Select New FilaProductoVenta(Of String, Integer, String, Integer, String, String, String, Decimal, Decimal, Decimal, Decimal, Integer, Integer)("Trabajos", l.Factura.sucursal_id, l.Factura.Sucursal.nombre, tr.Trabajo.rubro_id, "T" & l.trabajo_precio_id, l.cod_bar, tr.observacion, l.npCantidad, l.precio, l.cantidad * l.v_PrecioBonificado, l.vSubtotalMenosPromocionFactura, 0, l.Factura.usuario_id)).ToList

        ' Concept rows use the line's own id and description with rubro 0 and marca idConceptos.
        Dim lstExp_Servicio = (From l In lstFacturaLinea
                              Where l.producto_id = 0 And l.producto_stk_id = 0 And l.servicio_id > 0
                              Select New FilaProductoVenta(Of String, Integer, String, Integer, String, String, String, Decimal, Decimal, Decimal, Decimal, Integer, Integer)("Conceptos", l.Factura.sucursal_id, l.Factura.Sucursal.nombre, 0, "S" & l.id, l.cod_bar, l.descripcion, l.npCantidad, l.precio, l.cantidad * l.v_PrecioBonificado, l.vSubtotalMenosPromocionFactura, idConceptos, l.Factura.usuario_id)).ToList

        ' lstExp is the same list object as the product rows, so AddRange appends to it directly.
        ' The "P", "T" and "S" id prefixes keep the three kinds apart, e.g. product 5 becomes "P5"
        ' and work price 5 becomes "T5".
        Dim lstExp = lstExp_Producto
        lstExp.AddRange(lstExp_Tarbajo)
        lstExp.AddRange(lstExp_Servicio)

        With ReportParameters("parConceptos")
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "desc"
            ' One option per row id, labelled with the type and description joined by "-". Value
            ' selects all of them.
            .AvailableValues.DataSource = (From l In lstExp
                                                  Group By l.id Into Group
                                                  Select New FilaOpcionConcepto(Of String, String)(Group.First.tipo & "-" & Group.First.descripcion, Group.First.id)
                                                   ).OrderBy(Function(a) a.desc).ToList
            .Value = (From l In lstExp
                         Group By l.id Into Group
                         Select Group.First.id
                             ).ToList
        End With


        ' The message appears only when the caller asks for it and no row of any kind was built;
        ' the empty list is still bound.
        If avisarSinResultados AndAlso lstExp.Count = 0 Then
            MessageBox.Show("No se encontraron resultados con los parametros de búsqueda seleccionados.", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        ctbProductoVenta.DataSource = lstExp

        ' With code-side filtering, the stored delegate runs FiltroXCodigo on the processed table.
        ' PasarFiltrosACodigo is called right after the delegate is set.
        If filtrarEnCodigo Then
            _aplicarFiltrosParametros = Sub(ctb As Processing.Table) FiltroXCodigo(ctb)
            PasarFiltrosACodigo()
        End If

    End Sub



End Class
