' Builds a Telerik stock-by-category report. It loads product stock rows either by barcode or by a
' list of categories, attaches products, cost calculations and movements to them, and projects
' them into a flat list in the field lst. Each public CargarDatos overload fills lstProdStk, calls
' the private CargarDatos to attach related data, fills the report parameters, then calls
' ArmarDatos. The list is handed to the crosstab only when it raises ItemDataBinding, so loading
' must finish before rendering. All methods read session state from ClsVariablesSesion.Instancia,
' which the second constructor sets.
Imports modEntities
Imports modFunciones
Partial Public Class rptProductosXRubroGarsania
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Footer text that receives the session date and time in CargarDatos.
    ''' </summary>
    Friend WithEvents txtFechaImpresion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Crosstab that gets lst as its data source only at binding time, in MostrarDatos.
    ''' </summary>
    Friend WithEvents ctbProductos As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Header text that MostrarDatos fills with the filters chosen in the report parameters.
    ''' </summary>
    Friend WithEvents txtPropiedades As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shows the session branch name only while the parSucursales parameter is hidden.
    ''' </summary>
    Friend WithEvents txtSucursal As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.txtTitulo = New Telerik.Reporting.TextBox With {.Name = "txtTitulo", .Value = "Stock de Productos por Rubro"}
        Me.txtSucursal = New Telerik.Reporting.TextBox With {.Name = "txtSucursal"}
        Me.txtPropiedades = New Telerik.Reporting.TextBox With {.Name = "txtPropiedades"}
        Me.txtFechaImpresion = New Telerik.Reporting.TextBox With {.Name = "txtFechaImpresion"}
        Me.ctbProductos = New Telerik.Reporting.Crosstab With {.Name = "ctbProductos"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.txtTitulo, Me.txtSucursal, Me.txtPropiedades})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbProductos})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFechaImpresion})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "deposito", .Text = "Depósito", .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "cantidad", .Text = "Stock", .Type = Telerik.Reporting.ReportParameterType.Boolean, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parSucursales", .Text = "Sucursales", .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parProveedor", .Text = "Proveedor", .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parMarca", .Text = "Marca", .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parMostrar", .Text = "Mostrar", .Type = Telerik.Reporting.ReportParameterType.String, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "parOrden", .Text = "Ordenar", .Type = Telerik.Reporting.ReportParameterType.String, .MultiValue = False, .Visible = True})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
    End Sub

    ''' <summary>
    ''' Stock rows that drive the whole report: filled by a public CargarDatos, enriched by the
    ''' private one, then read by CrearParametros, ArmarDatos and MostrarDatos.
    ''' </summary>
    Private lstProdStk As New List(Of producto_stk)
    Private lstProd As New List(Of producto)
    Private LstCostoMaterial As New List(Of costo_material)
    ''' <summary>
    ''' Cost calculations that ArmarDatos inner-joins on producto_id, so a stock row appears once
    ''' for each matching entry here.
    ''' </summary>
    Private lstProdCalc As New List(Of producto_calculo)
    ''' <summary>
    ''' Builds the property-based parameters and the per-row property values (lstPV) used in
    ''' ArmarDatos.
    ''' </summary>
    Private clsPP As New ClsPropiedadProducto

    ''' <summary>
    ''' Sets no session, so ClsVariablesSesion.Instancia must already be set before CargarDatos is
    ''' called on this instance.
    ''' </summary>
    Public Sub New()
        ' Required for telerik Reporting designer support
        InitializeComponent()

        Me.Name = "ProductosPorRubro"
    End Sub

    ''' <summary>
    ''' Stores the session first because every loading method reads ClsVariablesSesion.Instancia.
    ''' </summary>
    Public Sub New(ClsVarSes As ClsVariablesSesion)
        ' Required for telerik Reporting designer support
        ClsVariablesSesion.Instancia = ClsVarSes
        InitializeComponent()

        Me.Name = "ProductosPorRubro"
    End Sub

    ''' <summary>
    ''' Loads the stock rows matching one barcode, builds the parameters and the data list; unlike
    ''' the category overload, it leaves the deposito and cantidad parameters unset.
    ''' </summary>
    Public Sub CargarDatos(ByVal codBar As String, ByVal mostrarFiltroSucursales As Boolean, Optional ByVal mostrarPropiedades As Boolean = False, Optional ByVal mostrarCosto As Boolean = False)
        ' The header logo comes from the session branch's stored image bytes.
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        ' The "g" format gives the general date with short time in the current culture.
        txtFechaImpresion.Value = String.Format("{0:g}", ClsVariablesSesion.Instancia.FechaHora)

        ' Both flags must be stored before CrearParametros, which reads mostrarCosto to decide
        ' whether COSTO is offered as a column.
        mostrarProp = mostrarPropiedades
        Me.mostrarCosto = mostrarCosto

        ' The barcode is passed in two argument positions along with the session branch id.
        lstProdStk = producto_stk.FillListByParameters(False, "", "", codBar, "", codBar, ClsVariablesSesion.Instancia.Sucursal.id, 0, 0, True, 0, "", False, False, Nothing, "", 0, 0, Nothing, False, Nothing, False, Nothing, Date.MinValue, Date.MinValue, False, 0, False, 0D, Nothing, Nothing)

        ' Attaches products, calculations and movements; it must run before CrearParametros and
        ' ArmarDatos, which read the attached objects.
        CargarDatos()

        CrearParametros(mostrarFiltroSucursales)
        If mostrarProp Then
            ' Property parameters are built only when requested, from the already enriched rows.
            clsPP.CrearParametros(lstProdStk, Report, ctbProductos)
        End If
        ArmarDatos()
    End Sub

    ''' <summary>
    ''' Loads stock for a set of categories. When LstRubro is Nothing, only the logo, date and flags
    ''' are set and no data or parameters are built.
    ''' </summary>
    Public Sub CargarDatos(Optional LstRubro As List(Of rubro) = Nothing,
                           Optional IncluirSinStock As Boolean = False,
                           Optional mostrarFiltroSucursales As Boolean = False,
                           Optional mostrarPropiedades As Boolean = False,
                           Optional mostrarCosto As Boolean = False)
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        txtFechaImpresion.Value = String.Format("{0:g}", ClsVariablesSesion.Instancia.FechaHora)

        mostrarProp = mostrarPropiedades
        Me.mostrarCosto = mostrarCosto

        If LstRubro IsNot Nothing Then
            Dim strRubros As String
            strRubros = ""
            For Each r As rubro In LstRubro
                ' Builds a comma list, e.g. ids 3 and 7 give "3,7," and the trailing comma is
                ' removed on the next step to get "3,7"; an empty list reaches Remove with -1 and
                ' throws.
                strRubros &= r.id & ","
            Next
            strRubros = strRubros.Remove(strRubros.Length - 1)
            Dim sucID As Integer = 0
            ' sucID stays 0 when the branch filter is shown, leaving branch selection to
            ' parSucursales; otherwise the query is tied to the session branch.
            If Not mostrarFiltroSucursales Then
                sucID = ClsVariablesSesion.Instancia.Sucursal.id
            End If
            lstProdStk = producto_stk.FillStockListByLstRubro(strRubros, sucID, False, False, "VENTA", 0, 0)


            With ClsVariablesSesion.Instancia
                lstProd = producto.FillListByFilter(.getConn, LstRubro.Select(Function(r) r.id).ToList, lstProdStk.Select(Function(ps) ps.producto_id).Distinct.ToList, "", "", "", Nothing, 0, 0, False, "", False, Nothing, 0)
            End With
            Dim pStk As producto_stk
            ' Each product returned here is wrapped in a new stock row filled by DatosFromProducto
            ' and appended, so it reaches the report through the same path as real stock rows.
            For Each p As producto In lstProd
                pStk = New producto_stk()
                pStk.Producto = p
                pStk.producto_id = p.id
                pStk.DatosFromProducto()
                lstProdStk.Add(pStk)
            Next

            ' Enrichment must follow the appended rows so they also get their product,
            ' calculations and movements.
            CargarDatos()

            With Me.ReportParameters.Item("deposito").AvailableValues
                .DisplayMember = "nombre"
                .ValueMember = "id"
            End With
            ' Offers one deposit per last-movement deposit among rows with positive quantity,
            ' taking the deposit of the first row in each group; these rows need a last movement
            ' to read.
            Dim dep_id_list As List(Of deposito) = (From l In lstProdStk
                                                    Where l.cantidad > 0
                                                    Group By deposito_id = l.vUltimoMovimiento.deposito_id Into Group
                                                    Select Group.First().vUltimoDeposito).ToList
            ' Added first to match the rows ArmarDatos labels "Sin Depósito", which are those with
            ' zero quantity.
            Dim d As New deposito
            d.nombre = "Sin Depósito"
            dep_id_list.Insert(0, d)
            Me.ReportParameters.Item("deposito").AvailableValues.DataSource = dep_id_list

            ' Every deposit, including "Sin Depósito", starts selected.
            Me.ReportParameters.Item("deposito").Value = (From x In dep_id_list
                                                                 Select x.id).ToList
            CrearParametros(mostrarFiltroSucursales)
            If mostrarProp Then
                clsPP.CrearParametros(lstProdStk, Report, ctbProductos)
            End If
            Dim cant_filtro_data As New List(Of Booleano)
            ' The Integer passed converts to Boolean: 0 becomes False and -1 becomes True.
            cant_filtro_data.Add(New Booleano(0, "SIN STOCK"))
            cant_filtro_data.Add(New Booleano(-1, "CON STOCK"))
            With Me.ReportParameters.Item("cantidad").AvailableValues
                .DisplayMember = "valor"
                .ValueMember = "id"
                .DataSource = cant_filtro_data
            End With

            ' Both False and True start selected, so rows with and without stock show by default.
            Me.ReportParameters.Item("cantidad").Value = (From c In cant_filtro_data Select c.id).Distinct.ToArray
            ArmarDatos()
        End If
    End Sub

    ''' <summary>
    ''' Value and label pair for the cantidad parameter; id is Boolean although the constructor
    ''' takes an Integer.
    ''' </summary>
    Private Class Booleano
        Property id As Boolean
        Property valor As String
        Public Sub New(i As Integer, val As String)
            id = i
            valor = val
        End Sub
    End Class

    ''' <summary>
    ''' Batch-loads products, calculations and movements for all stock rows in three queries, then
    ''' links them row by row in memory.
    ''' </summary>
    Private Sub CargarDatos()
        ' With no rows, nothing is loaded and lstProd and lstProdCalc keep their previous
        ' contents.
        If lstProdStk.Count > 0 Then
            Dim lst_stk_id As List(Of Integer) = (From ps In lstProdStk Select ps.id).ToList
            Dim lst_prod_id As List(Of Integer) = (From x In lstProdStk Select x.producto_id).Distinct.ToList
            With ClsVariablesSesion.Instancia
                lstProd = producto.FillListByIds(lst_prod_id, .getConn, Nothing)
                lstProdCalc = producto_calculo.FillListByProductoIds(lst_prod_id, .getConn, 0, 0, Nothing, Date.MinValue, Nothing)
            End With
            Dim lstMovs As List(Of movimiento)
            With ClsVariablesSesion.Instancia
                lstMovs = movimiento.FillListByProductoStkIds(lst_stk_id, .getConn)
            End With
            For Each p In lstProdStk
                Dim prod = p
                ' The product is looked up in the batch; a row whose product is missing gets
                ' Nothing, and the access to p.Producto below would then throw.
                p.Producto = lstProd.Find(Function(x) x.id = prod.producto_id)

                Dim mov = lstMovs.FindAll(Function(x) x.producto_stk_id = prod.id)
                If mov IsNot Nothing Then
                    p.lst_Movimiento = mov
                Else
                    p.lst_Movimiento = New List(Of movimiento)
                End If

                ' Each row gets the calculations of its product from the batch.
                p.Producto.lstProductoCalculo = lstProdCalc.FindAll(Function(x) x.producto_id = prod.producto_id)
                ' A product with no calculation gets an empty producto_calculo in lstProdCalc, so
                ' the inner join in ArmarDatos still yields a row for it.
                If Not p.Producto.lstProductoCalculo.Any Then
                    Dim p_calc = New producto_calculo
                    p_calc.producto_id = p.producto_id
                    lstProdCalc.Add(p_calc)
                End If

                ' The row and its product share the same list instance.
                p.lstProductoCalculo = p.Producto.lstProductoCalculo

            Next
        End If

    End Sub

    ''' <summary>
    ''' Declared Object because it holds a list of an anonymous type, which cannot be named outside
    ''' ArmarDatos; the crosstab reads its members by name.
    ''' </summary>
    Dim lst As Object
    Dim mostrarProp As Boolean = False
    Dim mostrarCosto As Boolean = False
    ''' <summary>
    ''' Builds the crosstab rows in two projections from lstProdStk, lstProdCalc and the category
    ''' list.
    ''' </summary>
    Private Sub ArmarDatos()
        ' Both joins are inner, so rows lacking a calculation or a category in ClsEnumerados are
        ' dropped. A currency with a base currency is reported under the base. The exchange rate
        ' is rounded to two places away from zero, e.g. 2.125 becomes 2.13. Zero-quantity rows get
        ' "Sin Depósito" and deposit id 0; other rows get the branch prefix, a space and the
        ' deposit name. material_id carries the stock row id, and producto_stk_id is always 0.
        Dim datos4 = (From ps In lstProdStk
                      Join pc In lstProdCalc On ps.producto_id Equals pc.producto_id
                      Join rub In ClsEnumerados.Instancia.lst_Rubro On DirectCast(ps, producto).rubro_id Equals rub.id
                      Select monedaNombre = If(pc.Moneda.moneda_base_id = 0, pc.Moneda.nombre, pc.Moneda.Moneda_Base.nombre),
                          moneda_id = If(pc.Moneda.moneda_base_id = 0, pc.Moneda.id, pc.Moneda.moneda_base_id),
                          monedaCotizacion = Math.Round(pc.Moneda.v_cotizacion, 2, MidpointRounding.AwayFromZero),
                          orden = rub.vOrden,
                          ps.producto_id,
                          material_id = ps.id,
                          producto_stk_id = 0,
                          pc.importe, importePeso = ps.v_CostoVariable,
                          vDefinePrecio = pc.Tipo_producto_calculo.vDefinePrecio,
                          rubro_id = DirectCast(ps, producto).rubro_id,
                          rubro = rub.v_NombreRubrosPadres,
                          descripcion = DirectCast(ps, producto).descripcion,
                          ps.v_PrecioPublico, utilidad = ps.vUtilidad, ps.v_CodigoBarra,
                          cod_bar = DirectCast(ps, producto).cod_bar, cod_bar_proveedor = ps.vCodBarProveedores,
                          ps.cantidad,
                          v_Deposito = If(ps.cantidad = 0, "Sin Depósito", ps.vUltimoDeposito.Sector.Sucursal.vPrefijo & " " & ps.v_Deposito),
                          v_deposito_id = If(ps.cantidad = 0, 0, ps.v_deposito_id),
                          ps.vUltimoDeposito.Sector.sucursal_id,
                          pc.proveedor_id,
                          pc.empresa_id,
                          marca_id = DirectCast(ps, producto).marca_id,
                          v_Marca = DirectCast(ps, producto).v_Marca,
                          lstPV = clsPP.getLstPV(ps.lst_PropiedadProducto)
                         ).ToList()
        ' Flattens the first projection into the bound shape. A branch id of 0 falls back to the
        ' session branch, so such rows still pass a parSucursales filter on it. The price is
        ' exposed as precio, fixed style keys are added, and the session company id is appended.
        lst = (From l In datos4
               Select cantidad = l.cantidad,
                   l.descripcion, l.importe, importePeso = l.importePeso,
                   l.material_id,
                   l.moneda_id, l.monedaCotizacion, l.monedaNombre,
                   l.orden,
                   l.producto_id,
                   l.producto_stk_id,
                   l.rubro, l.rubro_id,
                   l.vDefinePrecio, utilidad = l.utilidad, l.v_CodigoBarra, l.cod_bar, l.cod_bar_proveedor,
                   precio = l.v_PrecioPublico,
                   l.v_Deposito, l.v_deposito_id, sucursal_id = If(l.sucursal_id > 0, l.sucursal_id, ClsVariablesSesion.Instancia.Sucursal.id),
                   l.proveedor_id,
                   l.empresa_id,
                   l.marca_id, l.v_Marca, l.lstPV,
                   estiloCosto = "COSTO", estiloPrecio = "PRECIO", ClsVariablesSesion.Instancia.Empresa.id).ToList

    End Sub

    ''' <summary>
    ''' Fills the available values and defaults of the branch, supplier, brand, column and sort
    ''' parameters; all multi-value ones start fully selected.
    ''' </summary>
    Private Sub CrearParametros(ByVal mostrarSuc As Boolean)
        With Me.ReportParameters.Item("parSucursales")
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "nombre"
            .AvailableValues.DataSource = ClsVariablesSesion.Instancia.Empresa.Sucursales

            ' Showing the branch filter selects every company branch and hides the header label.
            ' Hiding it fixes the value to the session branch and prints its name instead.
            If mostrarSuc Then
                .Visible = True
                .Value = (From s As sucursal In ClsVariablesSesion.Instancia.Empresa.Sucursales
                          Select s.id).ToList
                Me.txtSucursal.Visible = False
            Else
                .Visible = False
                .Value = ClsVariablesSesion.Instancia.Sucursal.id
                Me.txtSucursal.Value = ClsVariablesSesion.Instancia.Sucursal.nombre
                Me.txtSucursal.Visible = True
            End If

        End With

        With Me.ReportParameters.Item("parProveedor")
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "legajo"
            ' One supplier per distinct proveedor_id, taken from the first row of each group.
            Dim proveedores = (From ps In lstProdStk
                               Group By proveedor_id = ps.proveedor_id Into Group
                               Select Group.First().Proveedor).ToList
            .AvailableValues.DataSource = proveedores
            .Value = (From x In proveedores
                      Select x.id).ToList
        End With

        With Me.ReportParameters.Item("parMarca")
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "descripcion"
            ' One brand per distinct marca_id, read through the producto base of the first row of
            ' each group.
            Dim marcas = (From ps In lstProdStk
                               Group By marca_id = DirectCast(ps, producto).marca_id Into Group
                               Select DirectCast(Group.First(), producto).MarKa).ToList
            .AvailableValues.DataSource = marcas
            .Value = (From x In marcas
                      Select x.id).ToList
        End With

        With Me.ReportParameters.Item("parMostrar")
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "valor"
            Dim mostrar As New List(Of Cadena)
            mostrar.Add(New Cadena("CODIGO", "CODIGO"))
            mostrar.Add(New Cadena("COD_PROV", "CODIGO PROVEEDOR"))
            ' COSTO is listed, and so selected by default, only when cost display was requested.
            If mostrarCosto Then
                mostrar.Add(New Cadena("COSTO", "COSTO"))
            End If
            mostrar.Add(New Cadena("PRECIO", "PRECIO"))
            .AvailableValues.DataSource = mostrar
            .Value = (From x In mostrar
                      Select x.id).ToList
        End With

        ' Single-value sort choice that defaults to CODIGO.
        With Me.ReportParameters.Item("parOrden")
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "valor"
            Dim ordenar As New List(Of Cadena)
            ordenar.Add(New Cadena("CODIGO", "CODIGO"))
            ordenar.Add(New Cadena("COD_PROV", "CODIGO PROVEEDOR"))
            ordenar.Add(New Cadena("MARCA", "MARCA"))
            ordenar.Add(New Cadena("DEPOSITO", "DEPOSITO"))
            .AvailableValues.DataSource = ordenar
            .Value = "CODIGO"
        End With
    End Sub

    ''' <summary>
    ''' String value and label pair used as available values for parMostrar and parOrden.
    ''' </summary>
    Private Class Cadena
        Property id As String
        Property valor As String
        Public Sub New(i As String, val As String)
            id = i
            valor = val
        End Sub
    End Class

    ''' <summary>
    ''' Data is attached at crosstab binding rather than at load time, so the crosstab gets whatever
    ''' lst holds when it binds.
    ''' </summary>
    Private Sub Crosstab1_ItemDataBinding(sender As Object, e As EventArgs) Handles ctbProductos.ItemDataBinding
        MostrarDatos()
    End Sub

    ''' <summary>
    ''' Binds only when there are stock rows; otherwise the crosstab keeps its existing source and
    ''' the filter text is not set.
    ''' </summary>
    Private Sub MostrarDatos()
        If lstProdStk.Count > 0 Then
            txtPropiedades.Value = ClsReportes.getFiltrosSeleccionados(Report)
            ConcatDistinctString.resetSeparador()

            ctbProductos.DataSource = lst

            ' More than one column group switches the page to landscape; with one group the
            ' orientation is left unchanged.
            If ctbProductos.ColumnGroups.Count > 1 Then
                Me.PageSettings.Landscape = True
            End If

        End If
    End Sub
End Class
