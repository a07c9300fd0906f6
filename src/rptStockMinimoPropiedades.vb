' Builds a minimum-stock report for one branch from the stock rows and products that match the
' chosen categories and provider. CargarDatos loads the data on a background task while the UI
' thread keeps pumping messages. Inside that task, Optimizar bulk-loads the related data and
' attaches it, and then ConfigurarParametros fills the report parameter lists from the loaded
' providers and properties. Each ItemDataBinding then runs MostrarDatos, which uses the current
' parameter values to build the crosstab rows and sorting, and AdecuarAncho picks the page
' orientation. IncluyeProveedor is a shared provider-overlap test.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports modEntities
Imports modEntities.ClsEnumerados

Partial Public Class rptStockMinimoPropiedades
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Stock rows for the branch and filter, loaded first, because both product lists below are
    ''' built from their product ids.
    ''' </summary>
    Dim lstProdStk As New List(Of modEntities.producto_stk)
    ''' <summary>
    ''' Products returned by the category/provider filter; MostrarDatos turns each one into a row
    ''' with zero stock.
    ''' </summary>
    Dim lstProd As New List(Of modEntities.producto)
    ''' <summary>
    ''' Products referenced by the stock rows, followed by the lstProd entries appended in
    ''' CargarDatos, so a product can appear in it twice.
    ''' </summary>
    Dim lstCompletoProd As New List(Of modEntities.producto)
    ''' <summary>
    ''' Branch id kept for vStockminimo, which MostrarDatos calls when the report binds, long after
    ''' CargarDatos has returned.
    ''' </summary>
    Dim sucursal_id As Integer
    ''' <summary>
    ''' Name matched case-insensitively against the configured form names to find this report's
    ''' configuration.
    ''' </summary>
    Const NombreBase As String = "rptStockMinimo"
    ''' <summary>
    ''' Supplies the provider member name that ConfigurarParametros reads by reflection to label
    ''' providers.
    ''' </summary>
    Dim fconf As modEntities.formulario_configuracion
    ''' <summary>
    ''' Providers used by the loaded products, plus one "Sin Proveedor" placeholder added last in
    ''' Optimizar.
    ''' </summary>
    Dim lstProv As New List(Of modEntities.proveedor)
    Dim clsPP As New ClsPropiedadProducto
    ''' <summary>
    ''' Property assignments of every loaded product, each with its Propiedad_valor set by
    ''' Optimizar; read again in ConfigurarParametros and MostrarDatos.
    ''' </summary>
    Dim lstPP As New List(Of modEntities.propiedad_producto)
    ''' <summary>
    ''' Copy of the CargarDatos flag, kept so the row-building queries can include the per-product
    ''' property values.
    ''' </summary>
    Dim mostrarProp As Boolean = False
    ''' <summary>
    ''' Non-generic IList, so rows from the second query are appended through IList.Add and the
    ''' crosstab query reads their members late-bound.
    ''' </summary>
    Dim lst As IList

    Sub New(ByVal ClsVarSess As modEntities.ClsVariablesSesion)
        InitializeComponent()
        ' Set before anything else runs, because CargarDatos and Optimizar read the connection and
        ' branch from this shared instance.
        modEntities.ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    ''' <summary>
    ''' Called once before the report is shown; a missing Proveedor is replaced by a new one so that
    ''' Proveedor.id can be passed to the stock and product filters.
    ''' </summary>
    Public Sub CargarDatos(ByVal LstRubro As List(Of modEntities.rubro), ByVal Suc As modEntities.sucursal, Optional ByVal mostrarPropiedades As Boolean = False, Optional ByVal Proveedor As modEntities.proveedor = Nothing)
        Dim clsLay As New modFunciones.ClsLayout
        If Proveedor Is Nothing Then Proveedor = New modEntities.proveedor

        Try
            clsLay.AbrirBarraProgreso(100, "Cargando datos...", System.Windows.Forms.ProgressBarStyle.Marquee)
            mostrarProp = mostrarPropiedades
            ' Falls back to an empty configuration when no form entry matches, so later reads of
            ' fconf do not hit Nothing.
            fconf = ClsEnumerados.Instancia.lstFormularioConfiguracion.Find(Function(x) x.nombre_form.ToUpper = NombreBase.ToUpper)
            If fconf Is Nothing Then fconf = New modEntities.formulario_configuracion

            'LOGO Y DATOS EMPRESA
            Me.picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
            ' Shows the branch text for now; MostrarDatos overwrites this box with the selected
            ' filters when the report binds.
            Me.txtFechas.Value = Suc.v_EmpresaSucursal
            sucursal_id = Suc.id

            Dim FechaHora As Date = modEntities.ClsMain.FechaHora
            txtImpresion.Value = "Impresión: " & FechaHora.ToShortDateString & " " & FechaHora.ToShortTimeString

            'BUSCO STOCK DEL FILTRO
            Dim strRubros As String = String.Join(",", LstRubro.Select(Function(x) x.id))

            ' Order inside the task matters: both product lists need lstProdStk's ids, Optimizar
            ' must attach the related data and fill lstProv/lstPP before ConfigurarParametros
            ' reads them, and property parameters are created only when requested.
            Dim tskCargarData As New Task(Sub()
                                              lstProdStk = modEntities.producto_stk.FillStockListByLstRubro(strRubros, Suc.id, True, False, "VENTA", Proveedor.id, 0)
                                              lstProd = modEntities.producto.FillListByFilter(modEntities.ClsVariablesSesion.Instancia.getConn, LstRubro.Select(Function(r) r.id).Distinct.ToList, lstProdStk.Select(Function(ps) ps.producto_id).Distinct.ToList, "", "", "", Nothing, 0, 0, False, "", False, Nothing, Proveedor.id)
                                              lstCompletoProd = modEntities.producto.FillListByIds(lstProdStk.Select(Function(ps) ps.producto_id).Distinct.ToList, modEntities.ClsVariablesSesion.Instancia.getConn, Nothing)
                                              ' Filter products are appended after the stock-row
                                              ' products, so Optimizar also attaches calculations,
                                              ' properties and photos to them.
                                              lstCompletoProd.AddRange(lstProd)
                                              Optimizar()
                                              ConfigurarParametros()
                                              If mostrarProp Then
                                                  clsPP.CrearParametros(lstCompletoProd, False, Me.Report, Me.ctbStock)
                                              End If
                                          End Sub)
            tskCargarData.Start()
            ' Busy-waits on the UI thread, with DoEvents keeping the marquee bar and window
            ' responsive; a faulted task is rethrown as its AggregateException and handled by the
            ' Catch below.
            Do While tskCargarData.Status <> TaskStatus.RanToCompletion
                System.Windows.Forms.Application.DoEvents()
                If tskCargarData.IsFaulted Then Throw tskCargarData.Exception
            Loop
        Catch ex As Exception
            ' On failure the bar is closed before the message box appears; the call after End Try
            ' closes it again on every path.
            clsLay.CerrarBarraProgreso()
            ' A faulted task arrives as an AggregateException, so its inner error is shown.
            System.Windows.Forms.MessageBox.Show("ha ocurrido un inconveniente." & vbNewLine & "Problema: " & If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message), "Advertencia", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        End Try
        clsLay.CerrarBarraProgreso()
    End Sub

    ''' <summary>
    ''' Loads related data in bulk for all product ids with one call per entity, then distributes it
    ''' per product in memory and shares it with that product's stock rows.
    ''' </summary>
    Private Sub Optimizar()
        Dim lstIdsProductos = lstCompletoProd.Select(Function(x) x.id).Distinct.ToList
        ' Calculation rows are the source of each product's provider ids, both for lstProv and for
        ' the lstProvIds column.
        Dim lstPC = producto_calculo.FillListByProductoIds(lstIdsProductos, modEntities.ClsVariablesSesion.Instancia.getConn, 0, 0, Nothing, Date.MinValue, Nothing)

        'PROVEEDOR: ME QUEDO CON LOS DISTINTOS PROVEEDORES DE LOS PROCUDTOS DEL STOCK
        Dim lstProvId = lstPC.Select(Function(x) x.proveedor_id).Distinct.Where(Function(x) x <> 0).ToList
        ' Id 0 is left out of the lookup; products without a provider are covered by the
        ' placeholder added next.
        Me.lstProv = proveedor.FillListByIDS(lstProvId, modEntities.ClsVariablesSesion.Instancia.getConn)
        ' The placeholder's id is not set here; ConfigurarParametros labels the entry with id 0 as
        ' "(Sin Proveedor)" and lists it first.
        Dim pSinProveedor As New proveedor
        pSinProveedor.razon_social = "Sin Proveedor"
        lstProv.Add(pSinProveedor)

        'PRODUCTO SUCURSALES
        Dim lstPS = producto_sucursal.FillListByProductoIds(lstIdsProductos, modEntities.ClsVariablesSesion.Instancia.getConn)

        'PRODUCTO PROPIEDAD: BUSQUEDA MASIVA DE PROPIEDADES UTILIZADAS
        Me.lstPP = propiedad_producto.FillListByProductoIds(lstIdsProductos, modEntities.ClsVariablesSesion.Instancia.getConn)
        Dim lstPropId = lstPP.Select(Function(x) x.propiedad_id).Distinct.ToList
        ' Values are fetched by property id in one call and matched in memory below.
        Dim lstPropVal = propiedad_valor.FillListByPropiedadIds(lstPropId, modEntities.ClsVariablesSesion.Instancia.getConn)
        For Each citem In lstPP
            ' A value must match both its own id and the property, so a value id found under
            ' another property is not attached.
            Dim pv = lstPropVal.Find(Function(x) x.id = citem.propiedad_valor_id And x.propiedad_id = citem.propiedad_id)
            If pv IsNot Nothing Then
                citem.Propiedad_valor = pv
            Else
                ' An empty value is attached when nothing matches, so later reads of
                ' Propiedad_valor get an object rather than Nothing.
                citem.Propiedad_valor = New propiedad_valor
            End If
        Next

        'FOTOS
        'FUNCIONALIDAD OBSOLETA - SOLO ME QUEDO CON LA PRIMER FOTO
        Dim lstFoto = foto.FillListByProductoIds(lstIdsProductos, modEntities.ClsVariablesSesion.Instancia.getConn, Date.MinValue)
        ' Collects the kept photo of every product so the web-service call at the end fetches them
        ' all at once.
        Dim lstFotoWs As New List(Of foto)

        'ASOCIO PRODUCTO_CALCULO Y PROVEEDORES A LOS PRODUCTOS
        For Each pitem In lstCompletoProd
            pitem.lstProductoCalculo = lstPC.FindAll(Function(x) x.producto_id = pitem.id)
            For Each citem In pitem.lstProductoCalculo
                ' Provider ids of zero or below get an empty provider instead of a lookup; an id
                ' missing from lstProv leaves Nothing.
                If citem.proveedor_id > 0 Then
                    citem.Proveedor = lstProv.Find(Function(x) x.id = citem.proveedor_id)
                Else
                    citem.Proveedor = New proveedor
                End If
            Next
            pitem.lst_PropiedadProducto = lstPP.FindAll(Function(x) x.producto_id = pitem.id)
            pitem.lstProductoSucursal = lstPS.FindAll(Function(x) x.producto_id = pitem.id)
            ' Only photos with vBaja False are used; ordering by nro_orden keeps the lowest one,
            ' e.g. photos numbered 3 and 1 keep number 1.
            Dim lstFotoProd = lstFoto.FindAll(Function(x) x.producto_id = pitem.id And x.vBaja = False)
            Dim lstFotoProdOrd = lstFotoProd.OrderBy(Function(x) x.nro_orden).ToList
            pitem.lst_Foto = New List(Of foto)
            If lstFotoProdOrd IsNot Nothing AndAlso lstFotoProdOrd.Count > 0 Then pitem.lst_Foto.Add(lstFotoProdOrd.First)

            'TOMO VALORES CARACTERISTICO ASOCIADAS AL PRODUCTO
            For Each sitem In lstProdStk.FindAll(Function(x) x.producto_id = pitem.id)
                ' The stock row gets references to the same lists as its product, so the photos
                ' fetched later through lstFotoWs are seen by both.
                sitem.Producto = pitem
                sitem.lstProductoCalculo = pitem.lstProductoCalculo
                sitem.lst_PropiedadProducto = pitem.lst_PropiedadProducto
                sitem.lstProductoSucursal = pitem.lstProductoSucursal
                sitem.lst_Foto = pitem.lst_Foto
            Next
            lstFotoWs.AddRange(pitem.lst_Foto)
        Next

        'OBTENGO FOTOS DEL WS
        modWebServices.ClsFoto.GetWsFotos(lstFotoWs, True)
    End Sub

    ''' <summary>
    ''' Each parameter gets its selectable values, and most also get a default; the names used here
    ''' are the parameter names read back in MostrarDatos and AdecuarAncho.
    ''' </summary>
    Private Sub ConfigurarParametros()
        'CREO LAS LISTAS DE PARAMETROS

        'Proveedor---------------------------------------------------------
        With Me.ReportParameters("parProveedor").AvailableValues
            ' The returned name is looked up as a proveedor property by reflection below, so it
            ' must name an existing member.
            Dim v_ProveedorAyN = fconf.GetPrimerPropiedad("Ver Proveedor", "v_ProveedorAyN")
            .ValueMember = "id"
            .DisplayMember = "propValor"
            ' The sort key is an empty string for id 0, so the placeholder sorts first: providers
            ' "Beta", "Alfa" and the placeholder list as "(Sin Proveedor)", "Alfa", "Beta".
            .DataSource = Me.lstProv.Select(Function(p) New With {.id = p.id, .propValor = If(p.id = 0, "(Sin Proveedor)", GetType(modEntities.proveedor).GetProperty(v_ProveedorAyN).GetValue(p, Nothing).ToString)}).Select(Function(a) New With {a.id, a.propValor, .orden = If(a.id = 0, "", a.propValor)}).OrderBy(Function(a) a.orden).ToList
        End With
        ' Every provider, including the placeholder, starts selected.
        Me.ReportParameters("parProveedor").Value = Me.lstProv.Select(Function(p) p.id).Distinct.ToArray

        'Stock Mínimo-------------------------------------------------------
        Dim lstStMin As New List(Of modFunciones.FuncUtiles.datoBooleano)
        ' This parameter gets its true/false choices but, unlike parFaltante and parSobrante, no
        ' default value here.
        lstStMin.Add(New modFunciones.FuncUtiles.datoBooleano(True, "Con Stock Mínimo"))
        lstStMin.Add(New modFunciones.FuncUtiles.datoBooleano(False, "Sin Stock Mínimo"))
        With Me.ReportParameters("parStockMin").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstStMin
        End With

        'Faltante-------------------------------------------------------
        Dim lstFaltante As New List(Of modFunciones.FuncUtiles.datoBooleano)
        lstFaltante.Add(New modFunciones.FuncUtiles.datoBooleano(True, "Con Faltante"))
        lstFaltante.Add(New modFunciones.FuncUtiles.datoBooleano(False, "Sin Faltante"))
        With Me.ReportParameters("parFaltante").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstFaltante
        End With
        ' Both true and false start selected.
        Me.ReportParameters("parFaltante").Value = lstFaltante.Select(Function(x) x.id).ToArray

        'Sobrante-------------------------------------------------------
        Dim lstSobrante As New List(Of modFunciones.FuncUtiles.datoBooleano)
        lstSobrante.Add(New modFunciones.FuncUtiles.datoBooleano(True, "Con Sobrante"))
        lstSobrante.Add(New modFunciones.FuncUtiles.datoBooleano(False, "Sin Sobrante"))
        With Me.ReportParameters("parSobrante").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstSobrante
        End With
        Me.ReportParameters("parSobrante").Value = lstSobrante.Select(Function(x) x.id).ToArray

        'Propiedades---------------------------------------------------------
        Dim lstProp As New List(Of modFunciones.FuncUtiles.datoCadena)
        For Each pp In lstPP
            ' Names are deduplicated after trimming and upper-casing, so " color" and "Color" give
            ' one entry "COLOR"; MostrarDatos matches selections against the same normalized form.
            If Not lstProp.Exists(Function(x) x.id = pp.Propiedad.nombre.Trim.ToUpper) Then
                lstProp.Add(New modFunciones.FuncUtiles.datoCadena(pp.Propiedad.nombre.Trim.ToUpper, pp.Propiedad.nombre.Trim.ToUpper))
            End If
        Next
        With Me.ReportParameters("parPropiedadesMostrar").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstProp.OrderBy(Function(x) x.valor).ToList
        End With

        'Ordenar---------------------------------------------------------
        Dim lstOrden As New List(Of modFunciones.FuncUtiles.datoCadena)
        ' Each id is a member name of the crosstab rows, because MostrarDatos builds the second
        ' sort expression as "=" plus the selected id.
        lstOrden.Add(New modFunciones.FuncUtiles.datoCadena("cod_bar", "Cód Propio"))
        lstOrden.Add(New modFunciones.FuncUtiles.datoCadena("vCodBarProv", "Cód Proveedor"))
        lstOrden.Add(New modFunciones.FuncUtiles.datoCadena("descripcion", "Descripción"))
        lstOrden.Add(New modFunciones.FuncUtiles.datoCadena("cantidad", "Stock Actual"))
        lstOrden.Add(New modFunciones.FuncUtiles.datoCadena("stockminimo", "Stock Mínimo"))
        lstOrden.Add(New modFunciones.FuncUtiles.datoCadena("faltante", "Faltante"))
        lstOrden.Add(New modFunciones.FuncUtiles.datoCadena("sobrante", "Sobrante"))
        With Me.ReportParameters("parOrdenar").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstOrden
        End With
        ' Sorting within a category defaults to the product's own code.
        Me.ReportParameters("parOrdenar").Value = lstOrden.First.id

        'Mostrar---------------------------------------------------------
        Dim lstMostrar As New List(Of modFunciones.FuncUtiles.datoCadena)
        ' These ids equal the constant col* values in the crosstab rows and the strings
        ' AdecuarAncho checks, so all three must be changed together.
        lstMostrar.Add(New modFunciones.FuncUtiles.datoCadena("COD PROPIO", "Cód Propio"))
        lstMostrar.Add(New modFunciones.FuncUtiles.datoCadena("COD PROV", "Cód Prov"))
        lstMostrar.Add(New modFunciones.FuncUtiles.datoCadena("DESCRIPCION", "Descripción"))
        lstMostrar.Add(New modFunciones.FuncUtiles.datoCadena("ACTUAL", "Stock Actual"))
        lstMostrar.Add(New modFunciones.FuncUtiles.datoCadena("STOCK MIN", "Stock Mínimo"))
        lstMostrar.Add(New modFunciones.FuncUtiles.datoCadena("FALTANTE", "Faltante"))
        lstMostrar.Add(New modFunciones.FuncUtiles.datoCadena("SOBRANTE", "Sobrante"))
        lstMostrar.Add(New modFunciones.FuncUtiles.datoCadena("IMAGEN", "Imagen"))
        With Me.ReportParameters("parMostrar").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstMostrar
        End With
        ' All columns except the image start visible.
        Me.ReportParameters("parMostrar").Value = lstMostrar.FindAll(Function(x) x.id <> "IMAGEN").Select(Function(x) x.id).ToArray
    End Sub

    ''' <summary>
    ''' Runs on every data binding, so the rows, sorting and orientation always reflect the
    ''' parameter values in effect at that moment.
    ''' </summary>
    Private Sub rptStockMinimo_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        MostrarDatos()
    End Sub

    Private Sub MostrarDatos()
        '--------------------------------------------------------------
        'STOCK:---------------------------------------------------------
        '--------------------------------------------------------------
        Me.txtFechas.Value = ClsReportes.getFiltrosSeleccionados(Me.Report)

        ' A local list that shadows the field, holding only the providers selected in
        ' parProveedor; it stays empty when nothing is selected.
        Dim lstProv As New List(Of modEntities.proveedor)
        If Me.ReportParameters("parProveedor").Value IsNot Nothing Then lstProv = Me.lstProv.FindAll(Function(x) DirectCast(Me.ReportParameters("parProveedor").Value, Integer()).ToList.Exists(Function(y) IsNumeric(y) AndAlso y = x.id)).ToList

        Dim lstPropMostrar As New List(Of modEntities.propiedad_producto)
        If Me.ReportParameters("parPropiedadesMostrar").Value IsNot Nothing Then
            ' Keeps the property assignments whose normalized name is among the selected property
            ' names.
            lstPropMostrar = Me.lstPP.FindAll(Function(x) DirectCast(Me.ReportParameters("parPropiedadesMostrar").Value, Object()).ToList.Exists(Function(y) y.ToString = x.Propiedad.nombre.Trim.ToUpper)).ToList
        End If

        Dim mostrarImg As Boolean = False
        If Me.ReportParameters("parMostrar").Value IsNot Nothing Then
            mostrarImg = DirectCast(Me.ReportParameters("parMostrar").Value, String()).ToList.Exists(Function(y) y.ToString = "IMAGEN")
        End If

        ' Left join: a stock row appears once per selected property its product has (COLOR and
        ' TALLE give two rows), or once with an empty property. Provider codes cover all providers
        ' when none are selected; otherwise they cover the selected ones only, with blanks and
        ' duplicates removed, joined by ", ". Stock 3 with minimum 5 gives faltante 2 and sobrante
        ' 0, and stock 8 gives sobrante 3.
        lst = (From ps In Me.lstProdStk
               Group Join ppAux In lstPropMostrar
               On ps.producto_id Equals ppAux.producto_id Into grpPP = Group
               From pp In grpPP.DefaultIfEmpty(New propiedad_producto)
               Select ps, pp, ps.cantidad, stockminimo = ps.vStockminimo(sucursal_id)).
            Select(Function(a) New With {
                   .orden = a.ps.Rubro.vOrden,
                   .producto_id = a.ps.producto_id,
                   .producto_stk_id = a.ps.id,
                   .rubro_id = a.ps.rubro_id,
                   .rubro = a.ps.Rubro.v_NombreRubrosPadres,
                   .descripcion = a.ps.descripcion,
                   .cod_bar = a.ps.cod_bar,
                   .vCodBarProv = If(lstProv.Count <= 0, a.ps.Producto.vCodigoLegajoProveedores, String.Join(", ", lstProv.Select(Function(x) a.ps.Producto.vCodigoLegajoProveedores(x)).ToList.FindAll(Function(x) Not String.IsNullOrWhiteSpace(x)).Distinct)),
                   .lstProvIds = a.ps.Producto.lstProductoCalculo.FindAll(Function(x) x.proveedor_id > 0).Select(Function(x) x.proveedor_id).Distinct.ToList,
                   .cantidad = a.cantidad,
                   .stockminimo = a.stockminimo,
                   .faltante = If(a.cantidad < a.stockminimo, a.stockminimo - a.cantidad, 0),
                   .sobrante = If(a.cantidad > a.stockminimo, a.cantidad - a.stockminimo, 0),
                   .proveedor_id = a.ps.proveedor_id,
                   .lstPV = clsPP.getLstPV(If(mostrarProp, a.ps.lst_PropiedadProducto, New List(Of modEntities.propiedad_producto))),
                   .propiedad_id = a.pp.propiedad_id,
                   .vPropiedad = a.pp.Propiedad.nombre.Trim.ToUpper,
                   .vPropiedadValor = a.pp.valor,
                   .imagen = If(mostrarImg AndAlso a.ps.Producto.lst_Foto.Count > 0, a.ps.Producto.lst_Foto.First.foto, Nothing)
                   }).ToList

        ' Filter products become rows with zero stock, no stock row (id 0) and provider 0, so
        ' their whole minimum counts as faltante: minimum 4 gives faltante 4 and sobrante 0.
        Dim lstPA = (From p In Me.lstProd
                     Group Join ppAux In lstPropMostrar
                     On p.id Equals ppAux.producto_id Into grpPP = Group
                     From pp In grpPP.DefaultIfEmpty(New propiedad_producto)
                     Select p, pp, cantidad = 0D, stockminimo = p.vStockminimo(sucursal_id)).
            Select(Function(a) New With {
                   .orden = a.p.Rubro.vOrden,
                   .producto_id = a.p.id,
                   .producto_stk_id = 0,
                   .rubro_id = a.p.rubro_id,
                   .rubro = a.p.Rubro.v_NombreRubrosPadres,
                   .descripcion = a.p.descripcion,
                   .cod_bar = a.p.cod_bar,
                   .vCodBarProv = If(lstProv.Count <= 0, a.p.vCodigoLegajoProveedores, String.Join(", ", lstProv.Select(Function(x) a.p.vCodigoLegajoProveedores(x)).ToList.FindAll(Function(x) Not String.IsNullOrWhiteSpace(x)).Distinct)),
                   .lstProvIds = a.p.lstProductoCalculo.FindAll(Function(x) x.proveedor_id > 0).Select(Function(x) x.proveedor_id).Distinct.ToList,
                   .cantidad = a.cantidad,
                   .stockminimo = a.stockminimo,
                   .faltante = a.stockminimo,
                   .sobrante = 0D,
                   .proveedor_id = 0,
                   .lstPV = clsPP.getLstPV(If(mostrarProp, a.p.lst_PropiedadProducto, New List(Of modEntities.propiedad_producto))),
                   .propiedad_id = a.pp.propiedad_id,
                   .vPropiedad = a.pp.Propiedad.nombre.Trim.ToUpper,
                   .vPropiedadValor = a.pp.valor,
                   .imagen = If(mostrarImg AndAlso a.p.lst_Foto.Count > 0, a.p.lst_Foto.First.foto, Nothing)
                   }).ToList

        For Each pitem In lstPA
            lst.Add(pitem)
        Next

        'ARMO CROSSTAB
        Me.ctbStock.DataSource = (From r In lst
                                  Select r.cantidad, r.stockminimo, r.faltante, r.sobrante, r.descripcion, r.orden, r.proveedor_id, r.producto_id, r.producto_stk_id, r.rubro, r.rubro_id, r.cod_bar, r.vCodBarProv, r.lstProvIds, r.lstPV, r.propiedad_id, r.vPropiedad, r.vPropiedadValor, r.imagen,
                                      colCodPropio = "COD PROPIO", colCodProv = "COD PROV", colDescripcion = "DESCRIPCION", colActual = "ACTUAL", colStockMin = "STOCK MIN", colFaltante = "FALTANTE", colSobrante = "SOBRANTE", colImagen = "IMAGEN").ToList
        ' Sortings are cleared first because this runs on every binding; rows sort by category
        ' order, then by the member named in parOrdenar.
        Me.ctbStock.Sortings.Clear()
        Me.ctbStock.Sortings.AddRange(New Telerik.Reporting.Sorting() {New Sorting("=orden", SortDirection.Asc),
                                         New Sorting("=" & Me.ReportParameters("parOrdenar").Value, SortDirection.Asc)
                                        })

        'SI EL REPORTE EXCEDE UN TAMAÑO...
        Me.AdecuarAncho()
    End Sub

    ''' <summary>
    ''' Adds up the header widths of the visible columns, always including the category column, and
    ''' chooses the orientation from that total.
    ''' </summary>
    Private Sub AdecuarAncho()
        'Para que aparezcan todas las columnas, recalculo el ancho de la página y, si es necesario, cambio la orientación del reporte
        Dim cantCol As Telerik.Reporting.Drawing.Unit = Me.txtTitRubro.Width 'Rubro
        ' The selected column ids are compared with the same strings used in ConfigurarParametros'
        ' parMostrar list.
        Dim lstMostrar As Object() = Me.ReportParameters("parMostrar").Value
        If lstMostrar.Contains("COD PROPIO") Then cantCol += Me.txtTitCodPropio.Width
        If lstMostrar.Contains("COD PROV") Then cantCol += Me.txtTitCodProv.Width
        If lstMostrar.Contains("DESCRIPCION") Then cantCol += Me.txtTitDesc.Width
        If lstMostrar.Contains("ACTUAL") Then cantCol += Me.txtTitActual.Width
        If lstMostrar.Contains("STOCK MIN") Then cantCol += Me.txtTitStockMin.Width
        If lstMostrar.Contains("FALTANTE") Then cantCol += Me.txtTitFaltante.Width
        If lstMostrar.Contains("SOBRANTE") Then cantCol += Me.txtTitSobrante.Width
        If lstMostrar.Contains("IMAGEN") Then cantCol += Me.txtTitImagen.Width


        Dim lstPropiedades As Object() = Me.ReportParameters("parPropiedadesMostrar").Value
        ' Each selected property adds one property-column width; with no selection nothing is
        ' added.
        If lstPropiedades IsNot Nothing Then cantCol += Me.txtTitPropiedad.Width * lstPropiedades.Count

        ' Ten times the summed width is compared with the paper width minus the side margins, e.g.
        ' sums of 2.5 and 1.5 against a printable 19 give 25 (landscape) and 15 (portrait); the
        ' orientation is reset on every call.
        If cantCol * 10 > Me.PageSettings.PaperSize.Width - Me.PageSettings.Margins.Left - Me.PageSettings.Margins.Right Then
            Me.PageSettings.Landscape = True
        Else
            Me.PageSettings.Landscape = False
        End If
    End Sub

    ''' <summary>
    ''' Returns True when any provider id of the product is in the filter array. A product with no
    ''' ids counts as [0], so [] against {0, 7} is True, [5] against {7} is False, and any cast
    ''' failure gives False.
    ''' </summary>
    Public Shared Function IncluyeProveedor(lstProvIdsFiltro, lstProvIdsProducto) As Boolean
        Try
            ' Nothing or an empty list is replaced by a new list holding only 0, the id of the
            ' "Sin Proveedor" entry.
            If lstProvIdsProducto Is Nothing OrElse DirectCast(lstProvIdsProducto, List(Of Integer)).Count = 0 Then
                lstProvIdsProducto = New List(Of Integer)
                DirectCast(lstProvIdsProducto, List(Of Integer)).Add(0)
            End If
            ' Filter items are converted with CInt before comparing, so numeric values of other
            ' types still match.
            Return DirectCast(lstProvIdsProducto, List(Of Integer)).Exists(Function(x) (DirectCast(lstProvIdsFiltro, Object()).ToList).Exists(Function(y) CInt(y) = x))
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
