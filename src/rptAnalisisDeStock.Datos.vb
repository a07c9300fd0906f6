' Loads the data behind a stock analysis report for a set of rubros, one sucursal and one
' deposito, then sets up the report's filter parameters and binds the results. CargarDatos is the
' entry point: it fills the class fields lstProdStk, lstPC, lstProdSinStock and lstCompletoProd,
' and attaches branch rows, calculation rows and photos to each product. It also links each stock
' or quantity row back to its product, then calls AdecuarParametros and MostrarDatos in that
' order. AdecuarParametros reads the calculation rows attached in that loop, so it must run after
' it. Option Compare Text makes "=" string comparisons in this file case-insensitive.
Option Compare Text

Imports System.Linq
Imports System.Windows.Forms
Imports modEntities
Imports modFunciones
Imports modFunciones.FuncUtiles
Imports Telerik.Reporting

Partial Public Class rptAnalisisDeStock
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The two methods called at the end take no arguments and instead read the class fields filled
    ''' here, so this method must run before either of them.
    ''' </summary>
    Public Sub CargarDatos(ByVal LstRubro As List(Of rubro), ByVal Suc As sucursal, ByVal Dep As deposito)
        MostrarCabecera(LstRubro, Suc, Dep)
        ' The configured way of computing missing stock is stored in a field, so it is read from
        ' configuration once per load.
        formaCalculoStockFaltante = cfg_Configuracion.Param_FORMA_CALCULO_STOCK_FALTANTE

        ' Rubro ids are joined into a comma-separated string for the stock and quantity queries;
        ' rubros 3 and 7 give "3,7", while the product query below takes the ids as a list
        ' instead.
        Dim strRubros As String = String.Join(",", LstRubro.Select(Function(x) x.id))

        '01 FILTRAMOS PRODUCTOS QUE TENDRÁN MOVIMIENTOS EN STOCK...
        lstProdStk = producto_stk.FillStockListByLstRubro(strRubros, Suc.id, False, False, "VENTA", 0, Dep.id)

        '02 FILTRAMOS PRODUCTOS QUE NO PASAN POR STOCK...
        lstPC = producto_cantidad.FillListByFilter("", "", "", 0, strRubros, False, False, True, Dep.id, False, False, "", Nothing, "", Suc.id, Nothing, True)

        '03 Recuperamos los IDs de PRODUCTOS de las dos variables anteriores
        Dim lstProds = lstProdStk.Select(Function(x) x.producto_id).Union(lstPC.Select(Function(x) x.producto_id)).Distinct.ToList

        '04 Deberiamos obtener ahora todos los PRODUCTOS dentro del subconjunto de RUBROS y que NO ESTÁN en la BD
        lstProdSinStock = producto.FillListByFilter(ClsVariablesSesion.Instancia.getConn, LstRubro.Select(Function(r) r.id).Distinct.ToList, lstProds, "", "", "", Nothing, 0, 0, False, "", False, Nothing, 0)
        ''' con esto obtendríamos todoos los productos que no tienen movimientos en el sistema: no fueron vendidos, no fueron asignados valores de cantidad, No fueron comprados
        ''' Deberíamos obtener los productos que obligatoriamente SI tienen que estar para poder calcular el algoritmo de sugerencia de Compra

        lstCompletoProd = producto.FillListByIds(lstProds, ClsVariablesSesion.Instancia.getConn, Nothing)
        ' lstCompletoProd holds the products found by id followed by those loaded without stock,
        ' and it drives the photo lookup, the calculation lookup and the loop below.
        lstCompletoProd.AddRange(lstProdSinStock)

        Dim lstProdIDs As List(Of Integer) = lstCompletoProd.Select(Function(x) x.id).Distinct.ToList
        ' Photos for every product come from one bulk query and are split per product in the loop,
        ' rather than one query per product.
        Dim lstF As List(Of foto) = foto.FillListByProductoIds(lstProdIDs, ClsVariablesSesion.Instancia.getConn, Date.MinValue)

        Dim lstIDsProds As New List(Of Integer)
        lstIDsProds = lstCompletoProd.Select(Function(p) p.id).Distinct.ToList

        Dim lstProductoCalculo As New List(Of producto_calculo)
        '05 Cargamos el dato de cantidad Minima
        ExisteTipoProdCalculoCodigo = ClsEnumerados.Instancia.lstTipoProductoCalculo.Exists(Function(tpc) tpc.tipo = "CODIGO")
        ' Calculation rows are fetched only when a product calculation type "CODIGO" exists,
        ' matched regardless of case; otherwise lstProductoCalculo stays empty.
        If (ExisteTipoProdCalculoCodigo) Then
            lstProductoCalculo = producto_calculo.FillListByProductoIds(lstIDsProds, ClsVariablesSesion.Instancia.getConn, 0, 0, Nothing, Date.MinValue, Nothing)
        End If

        ' Branch rows are loaded in bulk; the loop keeps only rows whose sucursal_id equals the
        ' class field sucursal_id, not Suc.id.
        Dim lstPS As List(Of producto_sucursal) = producto_sucursal.FillListByProductoIds(lstIDsProds, ClsVariablesSesion.Instancia.getConn)

        For Each p In lstCompletoProd
            Dim lpSuc As List(Of producto_sucursal) = lstPS.FindAll(Function(x) x.producto_id = p.id And x.sucursal_id = sucursal_id)

            If lpSuc IsNot Nothing Then
                p.lstProductoSucursal = lpSuc
            Else
                p.lstProductoSucursal = New List(Of producto_sucursal)
            End If

            ' With no calculation rows loaded, p.lstProductoCalculo is left as it was instead of
            ' being replaced.
            If lstProductoCalculo.Any Then
                p.lstProductoCalculo = lstProductoCalculo.FindAll(Function(x) x.producto_id = p.id)
            End If

            p.lst_Foto = lstF.FindAll(Function(x) x.producto_id = p.id).ToList

            ' Each stock row or quantity row, chosen by es_producto_stk, gets a reference to the
            ' same product object that now carries its branch rows, calculations and photos.
            If p.es_producto_stk Then
                For Each ps In lstProdStk.Where(Function(x) x.producto_id = p.id).ToList
                    ps.Producto = p
                Next
            Else
                For Each pc In lstPC.Where(Function(x) x.producto_id = p.id).ToList
                    pc.Producto = p
                Next
            End If
        Next

        ' Order matters: AdecuarParametros gathers providers from the calculations attached in the
        ' loop above, and MostrarDatos then binds the lists.
        AdecuarParametros()
        MostrarDatos()
    End Sub

    ''' <summary>
    ''' Fills the report's filter parameters; each two-option parameter gets both ids as its value,
    ''' so both choices start selected.
    ''' </summary>
    Private Sub AdecuarParametros()
        Dim lstDatosBooleanos As New List(Of datoBooleano)
        lstDatosBooleanos.Add(New datoBooleano(False, "SIN STOCK MIN"))
        lstDatosBooleanos.Add(New datoBooleano(True, "CON STOCK MIN"))
        With Me.ReportParameters("parStockMin").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstDatosBooleanos
        End With

        ' The value is the array of False and True; Distinct leaves it at two entries.
        Me.ReportParameters("parStockMin").Value = lstDatosBooleanos.Select(Function(c) c.id).Distinct.ToArray

        lstDatosBooleanos = New List(Of datoBooleano)
        lstDatosBooleanos.Add(New datoBooleano(False, "SIN STOCK MAX"))
        lstDatosBooleanos.Add(New datoBooleano(True, "CON STOCK MAX"))
        With Me.ReportParameters("parStockMax").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstDatosBooleanos
        End With

        Me.ReportParameters("parStockMax").Value = lstDatosBooleanos.Select(Function(c) c.id).Distinct.ToArray

        lstDatosBooleanos = New List(Of datoBooleano)
        ' For the faltantes and excedentes parameters the True option is listed first, unlike the
        ' stock min and max parameters.
        lstDatosBooleanos.Add(New datoBooleano(True, "Productos CON FALTANTES"))
        lstDatosBooleanos.Add(New datoBooleano(False, "Productos SIN FALTANTES"))
        With Me.ReportParameters("parMostrarFaltantes").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstDatosBooleanos
        End With

        Me.ReportParameters("parMostrarFaltantes").Value = lstDatosBooleanos.Select(Function(c) c.id).Distinct.ToArray

        lstDatosBooleanos = New List(Of datoBooleano)
        lstDatosBooleanos.Add(New datoBooleano(True, "Productos CON EXCEDENTES"))
        lstDatosBooleanos.Add(New datoBooleano(False, "Productos SIN EXCEDENTES"))
        With Me.ReportParameters("parMostrarExcedentes").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstDatosBooleanos
        End With

        Me.ReportParameters("parMostrarExcedentes").Value = lstDatosBooleanos.Select(Function(c) c.id).Distinct.ToArray

        'POR ÚLTIMO COMPLETAMOS EL PARÁMETRO MÚLTIPLE PROVEEDOR. AL SER MÚLTIPLE CONVIENE SIEMPRE QUE ESTÉ SELECCIONADO TODOS LOS DEL CONJUNTO
        Dim lstProveedor As New List(Of proveedor)

        Dim lstPC As New List(Of producto_calculo)
        ' Providers are gathered only when calculations were loaded; ids from all products'
        ' calculation rows are deduplicated before one lookup, so proveedor_id values 5, 5 and 9
        ' give a single query for 5 and 9.
        If ExisteTipoProdCalculoCodigo Then
            lstCompletoProd.ForEach(Sub(p) lstPC.AddRange(p.lstProductoCalculo))

            Dim lstProveedorID As List(Of Integer) = lstPC.Select(Function(pc) pc.proveedor_id).Distinct.ToList
            lstProveedor = proveedor.FillListByIDS(lstProveedorID, ClsVariablesSesion.Instancia.getConn)
        End If
        ' A "Sin Proveedor" entry is always appended, so the provider list is never empty, even
        ' when no calculations exist.
        Dim pr As New proveedor
        pr.razon_social = "Sin Proveedor"
        lstProveedor.Add(pr)

        With Me.ReportParameters("parProveedor").AvailableValues
            .DisplayMember = fconf.GetPrimerPropiedad("Ver Proveedor", "v_ProveedorAyN")
            .ValueMember = "id"
            .DataSource = lstProveedor
        End With

        ' Every provider, including the added entry, starts selected, and the same ids are
        ' appended to the shared field lstProvSelec.
        Me.ReportParameters("parProveedor").Value = lstProveedor.Select(Function(p) p.id).Distinct.ToArray
        lstProvSelec.AddRange(CType(Me.ReportParameters("parProveedor").Value, IEnumerable(Of Integer)))

        ' The provider parameter is hidden when no entry has a positive id.
        If Not lstProveedor.Exists(Function(x) x.id > 0) Then
            Me.ReportParameters("parProveedor").Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Binds the three lists only if at least one has rows; otherwise it shows a "no results"
    ''' notice and leaves the data source unset.
    ''' </summary>
    Private Sub MostrarDatos()
        If lstProdStk.Count > 0 Or lstPC.Any Or lstProdSinStock.Any Then
            CargarDataSource(lstProdStk, lstPC, lstProdSinStock)
        Else
            MessageBox.Show("No se encontraron resultados", "Aviso")
        End If
    End Sub

End Class
