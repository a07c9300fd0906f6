' Builds the data sources and sort order for the report's crosstabs each time Crosstab1 binds. On
' a binding where inicio is False, it loads the products of the chosen rubros with their price
' calculations, brands and properties flagged muestra_masivo, then branches. When mayorista is set
' and minorista is not, it resizes the description columns, shows the header fields and joins
' products to per-deposit stock and property values. Otherwise it binds a flat product list and
' hides ctbPropriedades. A binding with inicio True only records the description widths used
' later, and sorting is rebuilt on every binding.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones
Partial Public Class rptPrecioProductos
    Inherits Telerik.Reporting.Report

    Private Sub Crosstab1_ItemDataBinding(sender As Object, e As EventArgs) Handles Crosstab1.ItemDataBinding
        ' The handler appends sortings on every binding, so clearing first keeps them from piling
        ' up across calls.
        Crosstab1.Sortings.Clear()
        ' sender is the processing instance of the table, and its Report.Parameters gives the
        ' run-time parameter values read below.
        Dim crossTab = DirectCast(sender, Telerik.Reporting.Processing.Table)

        ' No data is loaded on a binding where inicio is True; that pass only captures widths
        ' further down.
        If inicio = False Then
            Dim lstRubrosID As New List(Of Integer)
            ' Rubro is read as a multi-value parameter, and each entry is converted to Integer.
            For Each filaRubro As Object In crossTab.Report.Parameters("Rubro").Value
                lstRubrosID.Add(CType(filaRubro, Integer))
            Next

            ' Products are filtered by rubro only; the remaining arguments are empty lists, empty
            ' strings, zeros, False or Nothing.
            lstProducto = producto.FillListByFilter(ClsVariablesSesion.Instancia.getConn, lstRubrosID, New List(Of Integer), "", "", "", Nothing, 0, 0, False, "", False, Nothing, 0)

            Dim lstListasPrecio As New List(Of Integer)
            ' The price list takes part only when its parameter is visible; otherwise
            ' lstListasPrecio stays empty.
            If Crosstab1.Report.ReportParameters("ListaDePrecio").Visible Then
                lstListasPrecio.Add(crossTab.Report.Parameters("ListaDePrecio").Value)
            End If
            Dim ListaDePrecioDependeBase As New List(Of Integer)
            For Each idListaPrecio As Integer In lstListasPrecio
                Dim t As lista_precio = ClsEnumerados.Instancia.lstListaPrecioActivas.Find(Function(f) f.id = idListaPrecio)
                ' A list that depends on another list also needs the base list's calculations, so
                ' the id from vListaPrecioDependeBase is gathered too.
                If t.lista_precio_depende_id <> 0 Then
                    ListaDePrecioDependeBase.Add(t.vListaPrecioDependeBase(Nothing, Nothing).id)
                End If
            Next
            ' The base ids are added after the loop so the list being iterated is not changed
            ' during the loop.
            lstListasPrecio.AddRange(ListaDePrecioDependeBase)

            lstProductoCalculo = producto_calculo.FillListByProductoIds(
                lstProducto.Select(Function(p) p.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn, 0, 0, lstListasPrecio, DateTime.MinValue, Nothing)

            Dim lstmarca As New List(Of marca)
            lstmarca = marca.FillList(ClsVariablesSesion.Instancia.getConn)
            For Each prod As modEntities.producto In lstProducto
                ' Each product gets its own subset of calculation rows and its brand; MarKa is
                ' Nothing when no brand has that marca_id.
                prod.lstProductoCalculo = lstProductoCalculo.FindAll(Function(f) f.producto_id = prod.id)
                prod.MarKa = lstmarca.Find(Function(f) f.id = prod.marca_id)
            Next


            Dim listaTodosLosProductosId As New List(Of Integer)
            listaTodosLosProductosId = (From c In lstProducto
                                        Select c.id).ToList


            Dim lstPropsId As New List(Of Integer)
            lstPropsId = (From c In ClsEnumerados.Instancia.lst_Propiedad
                          Where c.muestra_masivo
                          Select c.id).ToList


            ' Property rows are fetched for every loaded product, limited to properties flagged
            ' muestra_masivo.
            lstPPcantBulto = propiedad_producto.FillListByPropiedadProductoIds(
                lstPropsId, listaTodosLosProductosId, ClsVariablesSesion.Instancia.getConn)

            If mayorista = True AndAlso minorista = False Then
                ' The four text boxes shrink by the three column widths minus 0.5 cm. With widths
                ' of 2, 1.5 and 2 cm they shrink by 5 cm. Because of the anchoMinimo check, a
                ' shrink happens only while the description is wider than its recorded minimum, so
                ' repeated bindings do not shrink again.
                If crossTab.Report.Parameters("NotaPedido").Value AndAlso txtDescripcion.Width > CType(anchoMinimo, Unit) Then
                    txtRubro.Width -= ((txtVend.Width + txtPu.Width + txtSubTotal.Width)) - Unit.Cm(0.5)
                    txtProducto.Width -= ((txtVend.Width + txtPu.Width + txtSubTotal.Width)) - Unit.Cm(0.5)
                    txtDescripcion.Width -= ((txtVend.Width + txtPu.Width + txtSubTotal.Width)) - Unit.Cm(0.5)
                    txtAbajoDescripcion.Width -= ((txtVend.Width + txtPu.Width + txtSubTotal.Width)) - Unit.Cm(0.5)
                ElseIf crossTab.Report.Parameters("NotaPedido").Value = False Then
                    ' Growing uses the same 5 cm amount and happens only while the description is
                    ' narrower than anchoMaximo, so the widths move between the two recorded
                    ' values at most once per switch.
                    If txtDescripcion.Width < CType(anchoMaximo, Unit) Then
                        txtRubro.Width += ((txtVend.Width + txtPu.Width + txtSubTotal.Width)) - Unit.Cm(0.5)
                        txtProducto.Width += ((txtVend.Width + txtPu.Width + txtSubTotal.Width)) - Unit.Cm(0.5)
                        txtDescripcion.Width += ((txtVend.Width + txtPu.Width + txtSubTotal.Width)) - Unit.Cm(0.5)
                        txtAbajoDescripcion.Width += ((txtVend.Width + txtPu.Width + txtSubTotal.Width)) - Unit.Cm(0.5)
                    End If
                End If
                picLogoEmpresa.Visible = True
                txtFecha.Visible = True
                txtReporte.Visible = True
                txtBuscar.Visible = False
                txtRazonSocial.Visible = True
                txtDireccion.Visible = True
                txtTelefono.Visible = True

                Dim lstDeposIdParam As New List(Of Integer)
                ' Deposito is a multi-value parameter; the ids are stored in lstDepositosId for
                ' the stock query.
                For Each filaDeposito As Object In crossTab.Report.Parameters("Deposito").Value
                    lstDeposIdParam.Add(CType(filaDeposito, Integer))
                Next

                lstDepositosId = lstDeposIdParam

                Dim CantStock As Object
                CantStock = crossTab.Report.Parameters("CantStock").Value

                lstProductoEnStk = yg_productos_en_stock.FillListByProductosDepositos(
                    lstProducto.Select(Function(t) t.id).Distinct.ToList, lstDepositosId, CType(CantStock, Integer))

                Dim listaProductosId = (From c In lstProducto
                                        Select c.id).ToList

                ' This repeats the muestra_masivo property selection made for lstPropsId.
                Dim TotalPropiedadValorVenta = (From c In ClsEnumerados.Instancia.lst_Propiedad
                                      Where c.muestra_masivo
                                      Select c.id).ToList

                lstPP = propiedad_producto.FillListByPropiedadProductoIds(TotalPropiedadValorVenta, listaProductosId, ClsVariablesSesion.Instancia.getConn)

                Dim lstPropValor As New List(Of propiedad_valor)
                lstPropValor = propiedad_valor.FillListByPropiedadIds(TotalPropiedadValorVenta, ClsVariablesSesion.Instancia.getConn)
                For Each poa As propiedad_producto In lstPP
                    poa.Propiedad = ClsEnumerados.Instancia.lst_Propiedad.Find(Function(f) f.id = poa.propiedad_id)
                    poa.Propiedad_valor = lstPropValor.Find(Function(f) f.id = poa.propiedad_valor_id)
                Next

                ' Rows whose value was not found are dropped, so
                ' ap.Propiedad_valor.valor_propiedad in the join below never reads Nothing.
                lstPP = lstPP.FindAll(Function(f) f.Propiedad_valor IsNot Nothing)

                ' Group Join followed by From h In g acts as an inner join. Products without a
                ' stock row are left out, and a product stocked in three deposits yields three
                ' rows. The aliases precioActual, codigoBarra and marca expose those names to the
                ' report.
                Crosstab1.DataSource = (From pd In lstProducto
                                        Group Join ae In lstProductoEnStk On pd.id Equals ae.producto_id
                                        Into g = Group From h In g
                                        Select pd.Rubro,
                               h.deposito_id,
                               h.cantidad,
                               pd.id,
                               pd.marca_id,
                               pd.modelo_id,
                               pd.precio,
                               pd.cant_bulto_cerrado,
                               pd.descripcion,
                               pd.descripcion_proveedor,
                               pd.cod_barra,
                               pd.productos_tipos,
                               pd.proveedor,
                               pd.moneda_pcompra,
                               pd.impuesto,
                               pd.forzado,
                               pd.requerido,
                               pd.Prioridad, precioActual = pd.precio, codigoBarra = pd.cod_barra, marca = pd.v_Marca).ToList


                ' This adds an inner join to the property rows, giving one row per stock row and
                ' property row of a product. It also carries propiedad_orden from the property's
                ' orden.
                ctbPropriedades.DataSource = (From pd In lstProducto
                                              Group Join ae In lstProductoEnStk On pd.id Equals ae.producto_id
                                              Into g = Group From h In g
                                              Join ap In lstPP On pd.id Equals ap.producto_id
                                              Select pd.Rubro, h.deposito_id, h.cantidad,
                                                  pd.id, ap.propiedad_id, ap.propiedad_valor_id,
                                                  ap.dep1, ap.dep2, ap.dep3, ap.dep4, ap.dep5, ap.dep6,
                                                  ap.dep7, ap.dep8, ap.dep9, ap.dep10, ap.dep11, ap.dep12,
                                                  ap.filtro1cant, ap.filtro2cant, ap.Propiedad_valor.valor_propiedad,
                                                  pd.descripcion, propiedad_orden = ap.Propiedad.orden, precioActual = pd.precio, codigoBarra = pd.cod_barra, marca = pd.v_Marca).ToList()


            ElseIf mayorista = False OrElse minorista Then

                ' Stock filtering runs only when the Productos parameter equals Con_stock.
                If crossTab.Report.Parameters("Productos").Value = ClsEnumerados.Ee_Productos.Con_stock Then
                    FiltraPorStockDelProducto()
                End If

                ' Here deposito_id is fixed at 0 and the quantity comes from vCantidadStock. This
                ' branch also adds precioMayorista, which the wholesale branch does not have.
                Crosstab1.DataSource = (From s In lstProducto
                                        Select s.Rubro,
                               deposito_id = 0,
                               cantidad = s.vCantidadStock,
                               s.id,
                               s.marca_id,
                               s.modelo_id,
                               s.precio,
                               s.cant_bulto_cerrado,
                               s.descripcion,
                               s.descripcion_proveedor,
                               s.cod_barra,
                               s.productos_tipos,
                               s.proveedor,
                               s.moneda_pcompra,
                               s.impuesto,
                               s.forzado,
                               s.requerido,
                               s.Prioridad, precioActual = s.precio, codigoBarra = s.cod_barra, marca = s.v_Marca, precioMayorista = s.vPrecioMayoristaPc()).ToList()
                ' No property crosstab is shown in this branch.
                ctbPropriedades.Visible = False
            End If
        End If
        If inicio = True Then
            ' The maximum is the current description width plus the three columns minus 0.5 cm.
            ' With a 6 cm description and columns of 2, 1.5 and 2 cm, that gives 11 cm, against a
            ' 6 cm minimum.
            anchoMaximo = (txtDescripcion.Width + (txtVend.Width + txtPu.Width + txtSubTotal.Width - Unit.Cm(0.5)))
            anchoMinimo = txtDescripcion.Width
        End If
        ' Any later binding loads data and skips the width capture.
        inicio = False

        ' Rows sort by rubro first, then by the chosen column, with descripcion ascending as the
        ' final tie-breaker.
        Crosstab1.Sortings.AddRange({
        New Telerik.Reporting.Sorting("=rubro", Telerik.Reporting.SortDirection.Asc)})
        ' Criterio "2" sorts descending, and any other value sorts ascending. SortColumn is
        ' concatenated into the expression, so it must name a field of the bound data.
        If crossTab.Report.Parameters("Criterio").Value = "2" Then
            Crosstab1.Sortings.AddRange({
        New Telerik.Reporting.Sorting("=" & crossTab.Report.Parameters("SortColumn").Value, Telerik.Reporting.SortDirection.Desc)})
        Else
            Crosstab1.Sortings.AddRange({
        New Telerik.Reporting.Sorting("=" & crossTab.Report.Parameters("SortColumn").Value, Telerik.Reporting.SortDirection.Asc)})
        End If
        Crosstab1.Sortings.AddRange({
        New Telerik.Reporting.Sorting("=descripcion", Telerik.Reporting.SortDirection.Asc)})

    End Sub

End Class
