' Builds a product sales report for one seller over a date range. CargarDatos first fills the
' header, then registers a product sort setting, then runs the data load. The load runs on a
' background task that gathers the seller's sale and credit-note invoices, their lines, products
' and client branches, and binds per-product totals to the crosstab. The calling thread pumps
' window messages until that task completes. The stored sort setting is applied whenever the
' crosstab binds, so it must be created before any data is bound.
Imports Telerik.Reporting.Processing
Imports Telerik.WinControls.UI
Imports modEntities
Imports modFunciones
Imports modPermisos
Partial Public Class rptVentasVendedorRubro_UnVendedor

    Private consulta As Object = Nothing
    ''' <summary>
    ''' Set in CargarParametrosOrdenamiento and read in the crosstab binding handler, so it stays
    ''' Nothing until CargarDatos has run.
    ''' </summary>
    Private Cls As ClsParametroOrdenamiento

    Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Opens a progress bar, then runs the header, sort setup and query in that order. The bar is
    ''' closed on both the success and the exception path before the error is rethrown.
    ''' </summary>
    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal user As usuario)

        Dim frm As New Form
        Dim oFiltro As Object = Nothing

        Try

            frm = FuncUtiles.CargarBarraDeProgreso

            CargarCabecera(desde, hasta, user)
            CargarParametrosOrdenamiento()
            Call ProcesarConsulta(desde, hasta, user)

            FuncUtiles.CerrarBarraDeProgreso(frm)
        Catch ex As Exception
            FuncUtiles.CerrarBarraDeProgreso(frm)
            Throw ex
        End Try

        If Not oFiltro Is Nothing Then
            ctbVentas.DataSource = oFiltro
        End If

    End Sub

    Private Sub ProcesarConsulta(ByVal desde As Date, ByVal hasta As Date, ByVal user As usuario)

        Dim tarea As New Task(Sub()
                                  Dim vFuncionario As List(Of rubro) = ClsEnumerados.Instancia.lst_Rubro
                                  Dim vFacturas As New List(Of factura)
                                  Dim VFacturaLineas As New List(Of factura_linea)
                                  Dim vFacturaLineasProd As New List(Of factura_linea)
                                  Dim list_tipos As New List(Of String)
                                  Dim vClientes As New List(Of cliente_sucursal)

                                  list_tipos.Add("VENTA")
                                  list_tipos.Add("NOTA DE CREDITO")

                                  ' Loads invoices in the desde..hasta range whose type is VENTA
                                  ' or NOTA DE CREDITO, passing user.id among the filters.
                                  vFacturas = factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, desde, hasta, Nothing, list_tipos, 0, 0, user.id, 0, Nothing, Nothing, Nothing, Nothing, "0", "0", Nothing, Nothing)
                                  VFacturaLineas = factura_linea.FillListByFacturaIDS(vFacturas.Select(Function(f) f.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

                                  ' Only lines whose vEsCambio is False are kept, so every later
                                  ' use of these lines sees non-exchange lines only.
                                  vFacturaLineasProd = VFacturaLineas.FindAll(Function(x) x.vEsCambio = False).ToList

                                  Dim lst_ids_prods As New List(Of Integer)
                                  With vFacturaLineasProd
                                      ' Lines with producto_id 0 may hold a numeric product id in
                                      ' the "producto_id" extra value. The distinct ids are
                                      ' collected here so all their products load in a single
                                      ' query.
                                      For Each fl As factura_linea In .FindAll(Function(x) x.producto_id = 0)
                                          Dim prod_adic As Object = fl.getAdicional("producto_id")
                                          If IsNumeric(prod_adic) Then
                                              Dim prod_id As Integer = CInt(prod_adic)
                                              If Not lst_ids_prods.Exists(Function(x) x = prod_id) Then lst_ids_prods.Add(prod_id)
                                          End If
                                      Next
                                  End With
                                  '***Cargo los productos para relacionar con aquellas que no los tengan porque no se guarda al generar la factura.***
                                  Dim vProductos As List(Of producto) = producto.FillListByIds(lst_ids_prods, ClsVariablesSesion.Instancia.getConn, Nothing)
                                  ' This second pass fills in the id and the loaded product. Find
                                  ' gives Nothing when no product with that id was loaded.
                                  For Each fl As factura_linea In vFacturaLineasProd.FindAll(Function(x) x.producto_id = 0)
                                      Dim prod_adic As Object = fl.getAdicional("producto_id")
                                      If IsNumeric(prod_adic) Then
                                          Dim prod_id As Integer = CInt(prod_adic)
                                          fl.producto_id = prod_id
                                          fl.Producto = vProductos.Find(Function(x) x.id = prod_id)
                                      End If
                                  Next

                                  ' Attaches the lines to their invoices, so fl.Factura can be
                                  ' read in the join below.
                                  vFacturas = factura.CargarRelaciones(vFacturas, vFacturaLineasProd, True)

                                  ' The client branch id comes from each invoice's
                                  ' "cliente_sucursal_id" extra value. CInt throws if that value
                                  ' can't be converted.
                                  vClientes = cliente_sucursal.FillListByClienteSucursalIds(vFacturas.Select(Function(f) CInt(f.getAdicional("cliente_sucursal_id"))).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

                                  ' The inner join drops any line whose branch was not loaded.
                                  ' Lines are grouped by product, and the seller name is taken
                                  ' from the group's first invoice. A line counts its full
                                  ' v_Subtotal when vAdicPorcPromocion is below 100. Otherwise it
                                  ' counts the negated bonus times quantity; for example, a bonus
                                  ' of 50 with quantity 3 counts as -150. Groups are sorted by
                                  ' total, largest first.
                                  Dim v_Ordenado = (
                                             From x In (From fl In vFacturaLineasProd
                                                       Join cs In vClientes
                                                       On CInt(fl.Factura.getAdicional("cliente_sucursal_id")) Equals cs.id)
                                             Group By Producto = x.fl.Producto Into Group
                                             Select New With {
                                                 .rubroid = Producto.Rubro.id, .productoid = Producto.id, .rubrodesc = Producto.Rubro.descripcion, .vProducto = Producto.descripcion, .vendedor = Group.First.fl.Factura.Usuario.AyN,
                                                 .totalVendido = Group.Sum(Function(x) CDec(IIf(Not x.fl.vEsCambio AndAlso x.fl.vAdicPorcPromocion < 100, x.fl.v_Subtotal, CDec(IIf(Not x.fl.vEsCambio, (x.fl.vBonificacionUnitaria * x.fl.cantidad) * -1, 0)))))
                                                 }).OrderByDescending(Function(a) a.totalVendido).ToList
                                  ctbVentas.DataSource = v_Ordenado
                              End Sub)
        tarea.Start()
        ' Polls the task while DoEvents keeps the window responsive. A faulted task ends the wait
        ' by throwing its AggregateException on this thread.
        While tarea.Status <> TaskStatus.RanToCompletion
            Application.DoEvents()
            If tarea.IsFaulted Then
                Throw tarea.Exception
            End If
        End While
    End Sub

    Private Sub CargarCabecera(ByVal desde As Date, ByVal hasta As Date, ByVal user As usuario)

        ' Logo, print time and printing user come from the session, while the seller name and date
        ' range come from the arguments.
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        tbxImpreso.Value = ClsVariablesSesion.Instancia.FechaHora
        tbxImpresoPor.Value = ClsVariablesSesion.Instancia.Usuario.usuario
        tbxTitulo.Value = "Reporte de Ventas por Vendedor"
        txtVendedor.Value = user.ApeyNom
        tbxSubtitulo.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString

    End Sub

    Private Sub CargarParametrosOrdenamiento()
        Cls = New ClsParametroOrdenamiento
        Cls.CargarParametroOrdenamiento("vProducto", "Producto")
    End Sub

    ''' <summary>
    ''' Reapplies the stored sort setting to the crosstab each time it binds data.
    ''' </summary>
    Private Sub Crosstab1_ItemDataBinding(ByVal sender As Object, ByVal e As EventArgs) Handles ctbVentas.ItemDataBinding
        Cls.Ordenar(ctbVentas)
    End Sub

End Class
