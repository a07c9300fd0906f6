' Builds a sales, exchanges and promotions report for a date range and binds its rows to a
' crosstab. CargarDatos first fills the header, then sets up client sorting, then runs the data
' query on a background task while a progress form stays open. The task loads invoices of types
' VENTA and NOTA DE CREDITO, their lines and any products recovered from the lines' additional
' fields. It then joins each line to its client branch, filtered by zone, to produce flat rows.
' The sorter created during loading is applied when the crosstab binds, so CargarDatos must run
' before the report renders.
Imports modEntities
Imports modFunciones
Imports Telerik.Reporting.Processing
Partial Public Class rptVentasClienteDetallado
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents tbxTitulo As Telerik.Reporting.TextBox
    Friend WithEvents tbxImpreso As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents tbxSubtitulo As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents tbxImpresoPor As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents ctbVentasVendedorRubro As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private consulta As Object = Nothing
    ''' <summary>
    ''' Created in CargarParametrosOrdenamiento and used by the crosstab's ItemDataBinding handler,
    ''' so it is Nothing until CargarDatos has run.
    ''' </summary>
    Dim Cls As ClsParametroOrdenamiento
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Entry point for callers. The steps run in this order so that the header and the sorter exist
    ''' before the crosstab gets its data source.
    ''' </summary>
    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal lstVendedores As List(Of usuario), ByVal lstZonas As List(Of zona))
        Dim frm As Form = New Form
        Dim e As Object = Nothing
        Try
            ' Opens the progress form that ProcesarConsulta keeps responsive by pumping messages
            ' while its task runs.
            frm = FuncUtiles.CargarBarraDeProgreso
            CargarCabecera(desde, hasta)
            CargarParametrosOrdenamiento()
            ProcesarConsulta(desde, hasta, lstVendedores, lstZonas)
            FuncUtiles.CerrarBarraDeProgreso(frm)
        Catch ex As Exception
            ' The progress form is closed on the failure path too, before the exception is
            ' rethrown to the caller.
            FuncUtiles.CerrarBarraDeProgreso(frm)
            Throw ex
        End Try
        If e IsNot Nothing Then ctbVentasVendedorRubro.DataSource = e
    End Sub
    Private Sub ProcesarConsulta(ByVal desde As Date, ByVal hasta As Date, ByVal lstVendedores As List(Of usuario), ByVal lstZonas As List(Of zona))
        ' The query and the projection run off the calling thread. The calling thread waits in the
        ' polling loop below.
        Dim t = New Task(
             Sub()
                 Dim lstFacturas As New List(Of factura)
                 Dim lstFacturaLineas As New List(Of factura_linea)
                 Dim lstTiposFactura As New List(Of String)
                 Dim lstCliente_Sucursal As New List(Of cliente_sucursal)
                 'CARGO LAS FACURAS QUE SE HICIERON A LOS CLIENTES
                 Dim lstUsuariosIDS As New List(Of Integer)
                 lstUsuariosIDS.AddRange(lstVendedores.Select(Function(v) v.id).ToList())
                 Dim lstZonasIDS As New List(Of Integer)
                 lstZonasIDS.AddRange(lstZonas.Select(Function(z) z.id).ToList())
                 lstTiposFactura.Add("VENTA")
                 lstTiposFactura.Add("NOTA DE CREDITO")
                 ' An empty seller list calls the overload without user ids, so invoices from
                 ' every seller are loaded instead of none.
                 If lstVendedores.Count > 0 Then
                     lstFacturas = factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, desde, hasta, Nothing, lstTiposFactura, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "0", CInt("0"), Nothing, Nothing, lstUsuariosIDS)
                 Else
                     lstFacturas = factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, desde, hasta, Nothing, lstTiposFactura, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "0", CInt("0"))
                 End If

                 ' Distinct ids mean each invoice's lines are requested once in a single batch
                 ' call.
                 Dim lstFacturasIDS = lstFacturas.Select(Function(f) f.id).Distinct.ToList
                 lstFacturaLineas = factura_linea.FillListByFacturaIDS(lstFacturasIDS, ClsVariablesSesion.Instancia.getConn)

                 'CONSULTO LOS PRODUCTO QUE NO EXISTEN EN LA BASE ACTUAL
                 Dim lstProductosIDS As New List(Of Integer)

                 ' Lines whose producto_id is 0 carry their product id in the "producto_id"
                 ' additional field. The ids are first collected without duplicates, so lines with
                 ' 5, 5 and 7 produce the list {5, 7}, and all products are then fetched in one
                 ' call.
                 For Each fl In lstFacturaLineas.FindAll(Function(x) x.producto_id = 0)
                     Dim producto_id As Integer = CInt(fl.getAdicional("producto_id"))

                     If IsNumeric(producto_id) AndAlso Not lstProductosIDS.Exists(Function(x) x = producto_id) Then lstProductosIDS.Add(producto_id)
                 Next
                 Dim lstProductos As List(Of producto) = producto.FillListByIds(lstProductosIDS, ClsVariablesSesion.Instancia.getConn)

                 ' A second pass writes the recovered id and product onto each line. Find returns
                 ' Nothing when the batch call did not return that id.
                 For Each fl In lstFacturaLineas.FindAll(Function(x) x.producto_id = 0)
                     Dim producto_id As Integer = CInt(fl.getAdicional("producto_id"))

                     If IsNumeric(producto_id) Then
                         fl.producto_id = producto_id
                         fl.Producto = lstProductos.Find(Function(x) x.id = producto_id)
                     End If
                 Next

                 ' Relations are loaded only after the product ids are patched, and the projection
                 ' below reads each line's Factura.
                 lstFacturas = factura.CargarRelaciones(lstFacturas, lstFacturaLineas, True)

                 ' Client branch ids come from each invoice's "cliente_sucursal_id" additional
                 ' field and are de-duplicated before the zone-filtered lookup.
                 Dim lstClientes_sucursalID = lstFacturas.Select(Function(f) CInt(f.getAdicional("cliente_sucursal_id"))).Distinct.ToList
                 lstCliente_Sucursal = cliente_sucursal.FillListByClienteZona(lstClientes_sucursalID, lstZonasIDS, ClsVariablesSesion.Instancia.getConn)

                 ' This is an inner join, so a line is kept only when its invoice's branch was
                 ' returned by the zone-filtered lookup. Lines from branches outside the selected
                 ' zones drop out. Each row carries both ids and display texts for the crosstab
                 ' groups, plus the line's quantity, price, subtotal, bonus and promotion values.
                 ctbVentasVendedorRubro.DataSource = (From fl In lstFacturaLineas Join cs In lstCliente_Sucursal
                                On CInt(fl.Factura.getAdicional("cliente_sucursal_id")) Equals cs.id
                   Select New With {
                       Key .Zona_ID = cs.zona_id,
                       Key .Vendedor_ID = fl.Factura.usuario_id,
                       Key .Rubro_ID = fl.Producto.rubro_id,
                       Key .Cliente_ID = cs.cliente_id,
                       Key .v_Zona = cs.Zona.v_CodNombre,
                       Key .v_Vendedor = fl.Factura.Usuario.AyN,
                       Key .v_Rubro = fl.Producto.Rubro.descripcion,
                       Key .Cliente = cs.vClienteAyN,
                       Key .esCambio = fl.vEsCambio,
                       Key .porc_bonificado = fl.Pedido_linea.bonificacion,
                       Key .subTotal = fl.v_Subtotal,
                       Key .cantidad = fl.cantidad,
                       Key .vBonificacionUnitaria = fl.vBonificacionUnitaria,
                       Key .vAdicPorcPromocion = fl.vAdicPorcPromocion,
                       Key .factura_tipo = fl.Factura.tipo_factura,
                       Key .precio = fl.precio}).ToList

             End Sub)
        t.Start()
        ' Pumps the message queue until the task completes. A faulted task is rethrown here as its
        ' AggregateException, which CargarDatos's handler then passes on after closing the
        ' progress form.
        Do While t.Status <> TaskStatus.RanToCompletion
            Application.DoEvents()
            If t.IsFaulted Then Throw t.Exception
        Loop
    End Sub
    Private Sub CargarCabecera(ByVal desde As Date, ByVal hasta As Date)
        ' The logo comes from the current branch's stored header image bytes, and the print time
        ' and user come from the session.
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        tbxImpreso.Value = ClsVariablesSesion.Instancia.FechaHora
        tbxImpresoPor.Value = ClsVariablesSesion.Instancia.Usuario.usuario
        tbxTitulo.Value = "Ventas, Cambio y Promociones"
        ' Both dates use the current culture's short date format.
        tbxSubtitulo.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString
    End Sub
    Private Sub CargarParametrosOrdenamiento()
        Cls = New ClsParametroOrdenamiento
        ' Registers "Cliente" as the sort field that Ordenar applies to the crosstab.
        Cls.CargarParametroOrdenamiento("Cliente", "Cliente")
    End Sub
    ''' <summary>
    ''' Runs when the crosstab binds its data and applies the client sort built during CargarDatos.
    ''' </summary>
    Private Sub Crosstab1_ItemDataBinding(sender As Object, e As EventArgs) Handles ctbVentasVendedorRubro.ItemDataBinding
        Cls.Ordenar(ctbVentasVendedorRubro)
    End Sub
End Class
