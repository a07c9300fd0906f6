' Fills a Telerik work-order report for one order. The constructor stores the session object as
' the shared instance, and CargarDatos, called afterwards, reads the logo and print time from that
' instance. It then copies order, client, equipment and salesperson fields into text boxes. Two
' configuration flags decide whether the commitment date appears and whether it includes the hour.
' Order lines become the report's data source.
Partial Public Class subReporteOrdenTrabajoSimpleClima
    Inherits Telerik.Reporting.Report

    Dim O As modEntities.orden

    Public Sub New(ClsVarSesion As modEntities.ClsVariablesSesion)

        InitializeComponent()
        ' This replaces the shared session instance for all code reading it, not just this report.
        modEntities.ClsVariablesSesion.Instancia = ClsVarSesion

    End Sub


    Public Sub CargarDatos(ByVal Orden As modEntities.orden)

        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        O = Orden

        With O
            ' The order's own line list is cleared, so the rows bound below come only from
            ' getSourceLineasOrden.
            .lst_OrdenLinea = Nothing

            txtFechaImpresion.Value = modEntities.ClsVariablesSesion.Instancia.FechaHora

            txtNroOrdenTrabajo.Value = .nro_orden
            txtFechaCreacion.Value = .fecha_hora


            If modEntities.cfg_Configuracion.Param_MOSTRAR_FECHA_COMPROMISO_EN_OT Then
                lblCompromiso.Visible = True
                txtFechaCompromiso.Visible = True

                Dim vFormatoFechaCompromiso As String = "dd/MM/yyyy"
                ' With this flag the commitment date shows hours and minutes after the date;
                ' otherwise only day, month and year.
                If modEntities.cfg_Configuracion.Param_USA_HORA_EN_FECHA_COMPROMISO_OT Then
                    vFormatoFechaCompromiso = "dd/MM/yyyy HH:mm"
                End If

                txtFechaCompromiso.Value = .fecha_compromiso.ToString(vFormatoFechaCompromiso)
            Else

                lblCompromiso.Visible = False
                txtFechaCompromiso.Visible = False
            End If

            txtCliente.Value = .Cliente.ApeyNom
            txtCuiODni.Value = .Cliente.cuitOdni
            txtDomicilio.Value = .Cliente.domicilio
            txtTelefono.Value = .Cliente.v_telefonosLinea



            txtCodigo.Value = .Equipo.codigo
            txtMarca.Value = .Equipo.vMarcaModelo
            tbxVendedor.Value = .v_Usuario.ApeyNom
            txtVendedorTel.Value = .v_Usuario.v_telefonos

            Dim vObservaciones As String = ""
            If .observaciones.Length > 1 Then
                ' Telerik text boxes read text inside braces as embedded expressions, so braces
                ' are removed before display. Observations of one character or none are skipped.
                vObservaciones = .observaciones.Replace("{", "").Replace("}", "")
            End If
            ' For an order with observations "abc" and a client branch "X", the text becomes
            ' "Obs.: abc / X". Without observations it becomes "Obs.: X".
            If .cliente_sucursal_id > 0 Then
                If vObservaciones.Length <> 0 Then vObservaciones = vObservaciones & " / "
                vObservaciones = vObservaciones & .vClienteSucursal
            End If

            If vObservaciones.Length <> 0 Then
                txtObservaciones.Value = "Obs.: " & vObservaciones
            Else
                ' The box is hidden rather than left empty, so no bare "Obs.:" label prints.
                txtObservaciones.Visible = False
            End If

            ' Each row exposes only the cantidad and descripcion fields of the order lines.
            Dim Items = (From Linea In O.getSourceLineasOrden(True, True) Select Linea.cantidad, Linea.descripcion)
            MyBase.DataSource = Items

        End With

    End Sub

End Class
