' Fills a Telerik report listing banknotes, taking its header from the session branch's entity.
' The list becomes the data source, and one optional document supplies the date, detail text and
' signature. CargarDatos reads the shared ClsVariablesSesion.Instancia, which the second
' constructor replaces with the session passed in.
Imports modFunciones.FuncUtiles
Imports modEntities
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptBilletes

    Public Sub New()
        InitializeComponent() ' This call is required by the designer.
    End Sub
    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        InitializeComponent() ' This call is required by the designer.
        ' Overwrites the shared instance, so every later reader of ClsVariablesSesion.Instancia
        ' sees this session, not only this report.
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    Public Sub CargarDatos(Lst As List(Of billete),
                           Optional FcCliente As factura = Nothing,
                           Optional PagoProv As pago_prov = Nothing,
                           Optional ReCliente As recibo = Nothing)

        pblogo1.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtCUIT.Value = "C.U.I.T.:" & ClsVariablesSesion.Instancia.Sucursal.Entidad.cuil & vbNewLine
        txtDatos.Value = ClsVariablesSesion.Instancia.Sucursal.Entidad.domicilio & " Tel.:" & ClsVariablesSesion.Instancia.Sucursal.Entidad.v_telefonos & vbNewLine
        txtDatos.Value += ClsVariablesSesion.Instancia.Sucursal.Entidad.Localidad.nombre & " - " & ClsVariablesSesion.Instancia.Sucursal.Entidad.Localidad.Provincia.nombre

        DataSource = Lst

        Dim reportParams = ReportParameters

        ' Checked in this order: if several documents are passed, the payment wins, then the
        ' invoice, then the receipt. With none, date, detail and signature are left untouched
        ' here.
        If PagoProv IsNot Nothing Then
            txtFecha.Value = PagoProv.fecha
            txtDetalle.Value = "Entregué a " & PagoProv.Orden_pago.Proveedor.razon_social & " en concepto de la orden de pago Nro " & PagoProv.NroOrden & ":"
            txtFirma.Value = "Usuario: " & PagoProv.Proceso.Usuario.nombre
        ElseIf FcCliente IsNot Nothing Then
            txtFecha.Value = FcCliente.fecha
            txtDetalle.Value = "Recibí de " & FcCliente.Cliente.AyN & " en concepto compra, comprobante Nro:" & FcCliente.nro_factura
            txtFirma.Value = "Vendedor: " & FcCliente.UsuarioNombre
        ElseIf ReCliente IsNot Nothing Then
            ' Keeps only the date part of the receipt's timestamp.
            txtFecha.Value = ReCliente.fechahora.Date
            txtDetalle.Value = "Recibí de " & ReCliente.Cliente.AyN & " en concepto compra, comprobante Nro:" & ReCliente.nro_recibo
            txtFirma.Value = "Vendedor: " & ReCliente.vUsuarioNombre
        End If

    End Sub

End Class
