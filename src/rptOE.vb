' Fills a Telerik report for a delivery order: the constructors put the branch header logo from
' the shared session on the report, and CargarDatos copies branch, customer and line data into its
' fields. Call CargarDatos after construction; lines whose quantity is zero or less appear neither
' in the table nor in the total.
Partial Public Class rptOE
    Inherits Telerik.Reporting.Report
    Dim Presup As modEntities.presupuesto

    Public Sub New()
        InitializeComponent()
        Me.picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub

    Public Sub New(ClsVarSesion As modEntities.ClsVariablesSesion)
        InitializeComponent()
        ' Replaces the shared session instance before the logo is read, so every later reader of
        ' Instancia sees this session too.
        modEntities.ClsVariablesSesion.Instancia = ClsVarSesion
        Me.picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub

    Public Sub CargarDatos(oe As modEntities.orden_entrega)
        Me.txtLocalidad.Value = oe.Sucursal.Localidad.nombre
        Me.tbxDireccion.Value = oe.Sucursal.direccion
        Me.tbxTelefono.Value = oe.Sucursal.telefono
        Me.tbxCorreo.Value = oe.Sucursal.Entidad.v_FirstMail
        ' The Rnd suffix makes repeated names differ; commas, such as a decimal comma in Rnd's
        ' text, become dots.
        Me.Name = String.Format("P{0} {1} {2}", oe.nro_orden, oe.Entidad.ApeyNom, Rnd()).Replace(",", ".")
        With oe
            Me.txtFechaImpresion.Value = "Impreso: " & modEntities.ClsVariablesSesion.Instancia.FechaHora
            Me.txtNroPresupuesto.Value = .nro_orden
            Me.txtFechaCreacion.Value = .fechahora.ToString("g")
            Me.txtCliente.Value = .Entidad.ApeyNom
            ' Only the label depends on CUIT validity; the value shown is cuitOdni in both cases.
            If modFunciones.FuncUtiles.CuitValido(.Entidad.cuil) Then
                Me.txtTitDni.Value = "CUIT/CUIL:"
            Else
                Me.txtTitDni.Value = "DNI:"
            End If
            Me.txtCuiODni.Value = .Entidad.cuitOdni
            Me.txtDomicilio.Value = .Entidad.domicilio.Trim()
            If .Entidad.lst_Telefono.Any Then
                Me.txtDomicilio.Value &= " | Tel: " & .Entidad.v_telefonos
            End If
            If .Entidad.lstMail.Any Then
                Me.txtDomicilio.Value &= " | Email: " & .Entidad.v_FirstMail
            End If

            'llenamos las lineas
            Dim lstLineas = (From oel In oe.lstOrdenEntregaLinea
        Select id = oel.id, cantidad = oel.cantidad, descripcion = oel.descripcion, precio = oel.v_PrecioVenta, subTotalLinea = oel.v_PrecioVenta * oel.cantidad, codigo = oel.Producto.cod_bar, v_unidad = IIf(String.IsNullOrEmpty(oel.Producto.vMagnitudAbreviada), "u", oel.Producto.vMagnitudAbreviada)).Where(Function(a) a.cantidad > 0).ToList
            Me.crtLineasPresup.DataSource = lstLineas
            'ingresamos datos del total
            Me.txtTotal.Value = String.Format("{0:C2}", lstLineas.Sum(Function(l) l.subTotalLinea))
        End With
    End Sub
End Class
