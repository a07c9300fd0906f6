Imports modEntities


Partial Public Class rptChequeraFacturaVta
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Stores the given session as the shared instance, and CargarDatos reads the branch from it,
    ''' so a session must be set before CargarDatos runs.
    ''' </summary>
    Public Sub New(ByVal ClsVarSesion As ClsVariablesSesion)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        ClsVariablesSesion.Instancia = ClsVarSesion

    End Sub


    ''' <summary>
    ''' Fills the header fields from the invoice, then binds one coupon row per credit installment
    ''' as the report's data source.
    ''' </summary>
    Public Sub CargarDatos(ByVal fc As factura)


        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        Dim empre As sucursal = ClsVariablesSesion.Instancia.Sucursal
        Dim txtEncabezadoEmpresa = empre.v_EmpresaNombre & vbCrLf & _
                                               empre.direccion & vbCrLf & _
                                                 empre.telefono

        txtDatosEmpresaE.Value = txtEncabezadoEmpresa

        txtFecha.Value = fc.fecha
        txtNroComprobante.Value = fc.nro_factura
        txtCliente.Value = fc.Cliente.AyN
        txtDomicilio.Value = fc.Cliente.domicilio

        txtLocalidad.Value = fc.Cliente.Localidad.nombre
        ' Takes the installment count from the first payment only; First throws if the invoice has
        ' no payments.
        txtFinanciacion.Value = fc.lst_Pago.First.PagoCtaCte.cuotas & " cuotas"
        Dim txtProductosF As String = ""
        Dim LibroDiarioLst As List(Of libro_diario)
        ' Lines with neither a product id nor a stock product id above zero are skipped; each
        ' description gets a trailing " / ".
        For Each fcL As factura_linea In fc.lst_FacturaLinea
            If fcL.producto_id > 0 Then
                txtProductosF = txtProductosF & fcL.Producto.descripcion & " / "
            ElseIf fcL.producto_stk_id > 0 Then
                txtProductosF = txtProductosF & fcL.Producto_stk.descripcion & " / "
            End If
        Next
        txtProductos.Value = txtProductosF

        txtVendedor.Value = fc.Usuario.ApeyNom


        '**************************************************************

        Dim txtMensajePie As String = parametro.GetValor("CHEQUERA_MENSAJE_PIE_DETALLE", "Pagos fuera del mes de vto. 10% de RECARGO", "Mensaje que se imprimie debado de todo en cada detalle de la chequera")


        '**************************************************************


        LibroDiarioLst = New List(Of libro_diario)
        ' Keeps only ledger entries with a positive debit whose account's parent account matches
        ' the configured credit-sales account.
        LibroDiarioLst = fc.v_LstLibroDiarioComprobanteEntidad.FindAll(Function(x) x.debe > 0 And x.Cuenta.madre_id = parametro.GetValor("CUENTA_CREDITOS_X_VTA", "11410000", "Cuenta madre de las formas de pago a credito")).ToList

        Me.DataSource = (From l As libro_diario In LibroDiarioLst Select
                             ' The balance after each coupon is total minus installment number
                             ' times installment debit; for example, a total of 1200 with
                             ' installments of 400 gives 800 after coupon 1 and 0 after coupon 3.
                             New FilaCuponChequera(Of String, String, String, Decimal, String, DateTime, String, Decimal, Decimal, String)(CStr(l.cuota) & " de " & CStr(l.cuotas), fc.Cliente.AyN, fc.nro_factura, l.debe, txtEncabezadoEmpresa, l.vencimiento, "", fc.v_TotalFactura - l.cuota * l.debe, fc.v_TotalFactura, txtMensajePie)).ToList


    End Sub

End Class
