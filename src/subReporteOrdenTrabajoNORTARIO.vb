' Fills a Telerik order report from an order object and the session. The constructor stores the
' session in the shared ClsVariablesSesion.Instancia, which CargarDatos later reads for the logo
' and print time, so it must run first. CargarDatos fills the header fields, hides sections by
' configuration or missing data, and binds the order lines as the detail rows.
Imports modEntidad
Imports modEntities
Imports modFunciones
Partial Public Class subReporteOrdenTrabajoNORTARIO
    Inherits Telerik.Reporting.Report

    Private O As orden

    ''' <summary>
    ''' Replaces the shared session instance, so every later reader of ClsVariablesSesion.Instancia
    ''' sees this session.
    ''' </summary>
    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    Public Sub CargarDatos(Orden As orden)
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        O = Orden

        With O
            .lst_OrdenLinea = Nothing ' borro las lineas del objeto para que no se traiga todos los productos al detalle del reporte

            txtFechaImpresion.Value = ClsVariablesSesion.Instancia.FechaHora
            txtNroOrdenTrabajo.Value = .nro_orden

            txtFechaCreacion.Value = .fecha_hora

            ' When the flag is off, both the label and the value are hidden.
            If cfg_Configuracion.Param_MOSTRAR_FECHA_COMPROMISO_EN_OT Then
                lblCompromiso.Visible = True
                txtFechaCompromiso.Visible = True
                Dim mask As String = "dd/MM/yyyy"
                ' For example, a due date of 5 March 2024 at 14:30 prints as 05/03/2024, or as
                ' 05/03/2024 14:30 when the hour flag is on.
                If cfg_Configuracion.Param_USA_HORA_EN_FECHA_COMPROMISO_OT Then
                    mask = "dd/MM/yyyy HH:mm"
                End If
                txtFechaCompromiso.Value = .fecha_compromiso.ToString(mask)
            Else
                lblCompromiso.Visible = False
                txtFechaCompromiso.Visible = False
            End If


            txtCliente.Value = .Cliente.ApeyNom
            txtCuiODni.Value = .Cliente.cuitOdni
            txtDomicilio.Value = .Cliente.domicilio
            txtTelefono.Value = .Cliente.v_telefonosLinea

            ' An id of zero or less means the order has no vehicle, so the title and all three
            ' vehicle fields are hidden.
            If .Vehiculo.id > 0 Then
                txtChapa.Value = .Vehiculo.chapa
                txtAnio.Value = .Vehiculo.anio
                txtMarca.Value = .Vehiculo.vMarcaModelo
            Else
                txtTitVehiculo.Visible = False
                txtChapa.Visible = False
                txtAnio.Visible = False
                txtMarca.Visible = False
            End If

            tbxVendedor.Value = String.Format("Atendido por: {0}", .v_Usuario.ApeyNom)
            txtVendedorTel.Value = .v_Usuario.v_telefonos

            ' Only the exact value "NO" gives whole-number quantities. Any other stored value
            ' gives two decimals.
            If parametro.GetValor("PRODUCTO CANTIDAD CON DECIMALES", "NO", "SI: si es sistema maneja cantidades de productos con decimales, NO: si solo maneja cantidades entera").Equals("NO") Then
                txtCantidad.Format = "{0:N0}"
            Else
                txtCantidad.Format = "{0:N2}"
            End If

            ' Text of one character or less hides the field. Braces are removed, so "{brakes}"
            ' prints as "Observaciones: brakes".
            If .observaciones.Length > 1 Then
                txtObservaciones.Value = "Observaciones: " & .observaciones.Replace("{", "").Replace("}", "")
            Else
                txtObservaciones.Visible = False
            End If

            ' Each detail row keeps only quantity, description and vOrdenAdic, sorted by
            ' vOrdenAdic.
            Dim l = (From ol In O.getSourceLineasOrden(True, True) Select cantidad = ol.cantidad, descripcion = ol.descripcion, vOrdenAdic = ol.vOrdenAdic Order By vOrdenAdic).ToList
            Me.DataSource = l
        End With

        ' The footer legend defaults to an empty string when the parameter is not set.
        txtPie.Value = parametro.GetValor("ORDEN TRABAJO LEYENDA PIE", "", "Leyenda que sale impresa en Orden de Trabajo, si es que esta contemplado en el reporte.", ClsEnumerados.Acceso.Administrador, "REPORTES,VENTA")


    End Sub


End Class
