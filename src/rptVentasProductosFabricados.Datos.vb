' Fills a Telerik sales report for manufactured products. It takes the invoice lines that match
' the date, branch, seller, category and reconciliation filters, and turns every sold product with
' a recipe into one row per recipe ingredient. CargarDatos first writes the header texts, then
' loads the lines with their invoices and products. From those it builds the choice lists and
' default selections for the branch, category, brand and seller report parameters. The ingredient
' rows get a sequential ingredient number and are bound to ctbPrueba.
Imports modEntities
Imports modFunciones

Partial Public Class rptVentasProductosFabricados
    Inherits Telerik.Reporting.Report

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, Optional ByVal sucursal As sucursal = Nothing,
                           Optional ByVal conciliados As Boolean? = Nothing, Optional ByVal Vendedor As usuario = Nothing,
                           Optional ByVal filtrarPorHora As Boolean = False, Optional ByVal lstRubros As List(Of rubro) = Nothing)
        ' The logo always comes from the session's current branch, even when a different sucursal
        ' is passed in.
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        ' The "g" format adds the time to each date, so the header shows hours only when the query
        ' also filters by hour.
        If (filtrarPorHora) Then
            txtFechas.Value = "Desde: " & desde.ToString("g") & " Hasta: " & hasta.ToString("g") & vbNewLine
        Else
            txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbNewLine
        End If
        ' Three cases: True adds no label, False labels the report as test operations, and Nothing
        ' labels it as all operations.
        If Boolean.Equals(conciliados, True) Then
        ElseIf Boolean.Equals(conciliados, False) Then
            txtFechas.Value &= vbNewLine & "Operaciones de Prueba "
        Else
            txtFechas.Value &= vbNewLine & "Todas las Operaciones "

        End If

        ' 0 means no branch was chosen. It is passed to the query and also widens the branch list
        ' built further down.
        Dim idSucursal As Integer = 0
        If sucursal IsNot Nothing Then
            txtFechas.Value &= sucursal.v_EmpresaSucursal
            idSucursal = sucursal.id
        End If

        Dim vendedorFltID As Integer = 0
        If Not Vendedor Is Nothing Then vendedorFltID = Vendedor.id

        ' The print timestamp comes from ClsMain.FechaHora, not from the local clock.
        Dim fechaComprobante = ClsMain.FechaHora()
        txtImpresion.Value = "Impresión: " & fechaComprobante.ToShortDateString & " " & fechaComprobante.ToShortTimeString

        Dim lstLineas As List(Of factura_linea)

        lstLineas = factura_linea.FillListVentasByFilter(ClsVariablesSesion.Instancia.getConn, desde, hasta, filtrarPorHora, vendedorFltID, lstRubros, idSucursal, conciliados, False, True)


        Dim lst_facturas As List(Of factura) = factura.FillListByIds(
            lstLineas.Select(Function(x) x.factura_id).ToList, ClsVariablesSesion.Instancia.getConn)
        Dim lstProductos = producto.FillListByIds(lstLineas.Select(Function(x) x.producto_id).Distinct().ToList(), ClsVariablesSesion.Instancia.getConn)

        'Agregamos rubros
        Dim lstRubros1 As New List(Of rubro)
        ' Categories come from two sources, the products and each line's job-price work, so the
        ' same id can appear twice. The grouping by id further down keeps one per id.
        lstRubros1.AddRange(lstProductos.GroupBy(Function(a) a.rubro_id).Select(Function(a) a.First.Rubro).ToList)
        lstRubros1.AddRange(lstLineas.GroupBy(Function(a) a.TrabajoPrecio.Trabajo.rubro_id).Select(Function(a) a.First.TrabajoPrecio.Trabajo.Rubro).ToList)
        ' A "Sin Rubro" entry with id 0 is added only when no loaded category already has id 0.
        If Not lstRubros1.Exists(Function(x) x.id = 0) Then
            Dim rub_0 As New rubro
            rub_0.id = 0
            rub_0.descripcion = "Sin Rubro"
            lstRubros1.Add(rub_0)
        End If

        'Rellenamos los Valores de los parametros con el resultado de sendas consultas
        Dim parImporte = Me.ReportParameters.Item("parImporte")
        parImporte.AvailableValues.ValueMember = "id"
        parImporte.AvailableValues.DisplayMember = "descripcion"

        ' When idSucursal is 0, the first operand is true for every branch, so all company
        ' branches are offered. Otherwise only the chosen branch is offered.
        parImporte.AvailableValues.DataSource = ClsVariablesSesion.Instancia.Empresa.Sucursales.FindAll(Function(x) idSucursal = 0 Or x.id = idSucursal)

        Dim parRubros = Me.ReportParameters.Item("parRubro")
        parRubros.AvailableValues.ValueMember = "id"
        parRubros.AvailableValues.DisplayMember = "v_NombreRubrosPadres"

        ' Grouping by id keeps the first object per id, and the list is sorted by the full
        ' parent-category name. The next statement selects every id, so all categories start out
        ' selected.
        parRubros.AvailableValues.DataSource =
          (From l In lstRubros1
           Group By Key = l.id Into Group
           Select First = Group.First).
          OrderBy(Function(a) a.v_NombreRubrosPadres).ToList

        parRubros.Value = (From l In lstRubros1
                           Group By Key = l.id Into Group
                           Select First = Group.First.id).ToList

        'Consultamos los distintos marcas asociados a los productos
        Dim lstMarcas As New List(Of marca)

        'We put a blank slot for non selection
        Dim nuevoMarca As New marca
        ' This placeholder brand has an empty description, so the sort by description puts it
        ' first. Its id 0 is also part of the default selection.
        nuevoMarca.id = 0
        nuevoMarca.descripcion = ""
        lstMarcas.Add(nuevoMarca)

        For Each element As marca In (From l In lstProductos Group By Key = l.marca_id Into Group
                                      Select First = Group.First.MarKa).ToList
            lstMarcas.Add(element)
        Next
        Dim parMarcas = Me.ReportParameters.Item("parMarca")
        parMarcas.AvailableValues.ValueMember = "id"
        parMarcas.AvailableValues.DisplayMember = "descripcion"
        parMarcas.AvailableValues.DataSource = (From l In lstMarcas).OrderBy(Function(a) a.descripcion).ToList
        parMarcas.Value = (From l In lstMarcas Select l.id).ToList

        Dim ctlVendedor = Me.ReportParameters.Item("parVendedor")
        ctlVendedor.AvailableValues.ValueMember = "id"
        ctlVendedor.AvailableValues.DisplayMember = "ApeyNom"

        ' Sellers are taken from the invoices of the loaded lines, one per usuario_id, and all of
        ' them start out selected.
        ctlVendedor.AvailableValues.DataSource =
          (From l In lstLineas).
          GroupBy(Function(g) g.Factura.usuario_id).Select(Function(g) g.First.Factura.Usuario).OrderBy(Function(a) a.ApeyNom).ToList

        ctlVendedor.Value = (From l In lstLineas).
            GroupBy(Function(g) g.Factura.usuario_id).Select(Function(g) g.First.Factura.Usuario.id).ToList
        ' The seller parameter is hidden whenever a seller filter was passed in.
        ctlVendedor.Visible = vendedorFltID = 0

        Dim lineas As New List(Of Object)

        ' Products with no recipe, or an empty one, add no rows. Example: a line with cantidad 3
        ' and an ingredient with cantidad 0.5 and vCostoBruto 10 gives CantidadRec 1.5 and
        ' CostoUnitReceta 15. The sold quantity shows as 0 when the line has no stock product but
        ' does have a service.
        For Each p As producto In lstProductos
            If p.Receta.lstRecetaProducto IsNot Nothing AndAlso p.Receta.lstRecetaProducto.Any Then
                For Each linea As factura_linea In lstLineas.Where(Function(ln) ln.producto_id = p.id)
                    For Each recetaProd As receta_producto In p.Receta.lstRecetaProducto
                        lineas.Add(New With {.idRec = p.id,
                                 .Receta = linea.cod_bar & " - " & linea.descripcion,
                                 .cantidad = If(linea.producto_stk_id = 0 And linea.servicio_id > 0, 0, linea.cantidad),
                                 .Subtotal = linea.vSubtotalMenosPromocionFactura,
                                 .idProdReceta = recetaProd.producto_id,
                                 .Producto = recetaProd.Producto.cod_bar & " - " & recetaProd.Producto.descripcion,
                                 .CantidadRec = linea.cantidad * recetaProd.cantidad,
                                 .CostoUnitReceta = linea.cantidad * recetaProd.cantidad * recetaProd.Producto.vCostoBruto
                            })
                    Next
                Next
            End If
        Next

        ' Each distinct ingredient id gets a 1-based number in order of first appearance. For
        ' example, ingredients 17, 4, 17 map to 17→1 and 4→2.
        Dim _RecetaProducto = (From l In lineas).Select(Function(x) x.idProdReceta).Distinct().Select(Function(t, indice) New With {.idProdReceta = t, .NumRecetaIndex = indice + 1}).ToDictionary(Function(x) x.idProdReceta, Function(x) x.NumRecetaIndex)
        ' v_idProdReceta holds the sold product's id (idRec), not the ingredient's id. The
        ' ingredient is identified by its number in v_RecetaProducto.
        Dim elements = (From l In lineas).Select(Function(x) New With {
                                                             .v_idProdReceta = x.idRec,
                                                             .v_RecetaProducto = _RecetaProducto(x.idProdReceta),
                                                             .v_Receta = x.Receta,
                                                             .v_CantidadReceta = x.cantidad,
                                                             .v_Producto = x.Producto,
                                                             .v_CantidadProd = x.CantidadRec,
                                                             .v_CostoUnitRec = x.CostoUnitReceta,
                                                             .v_Subtotal = x.Subtotal}).ToList

        ' The message is only informative. The empty list is still bound to the table afterwards.
        If elements.Count = 0 Then
            MessageBox.Show("No se encontraron resultados con los parámetros de búsqueda seleccionados.",
                            "Atención", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        Me.ctbPrueba.DataSource = elements

    End Sub

End Class
