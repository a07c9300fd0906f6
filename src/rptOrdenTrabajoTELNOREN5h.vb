' Fills a Telerik work-order report from an orden. CargarDatos copies branch, customer, product,
' date and note fields into text boxes and binds the order lines as the report's data source. It
' then calls MostrarPropiedades to list product properties for the customer copy. The constructor
' must run first, because it stores the session instance that CargarDatos reads for the logo and
' print time. Option Compare Text makes the string comparisons below case-insensitive.
Option Compare Text

Imports modEntities
Imports modFunciones

Partial Public Class rptOrdenTrabajoTELNOREN5h
    Inherits Telerik.Reporting.Report

    Private O As orden

    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        InitializeComponent() 'variables de sesion

        ' Later reads of ClsVariablesSesion.Instancia in this report get this session.
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    Public Sub CargarDatos(Orden As orden)
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        ' The parameter defaults to "0", so the border is removed only when the parameter is set
        ' to "1".
        If "1" = parametro.GetValor("LOGO REPORTES SIN BORDE", "0", "1=Se quita el borde a los logos de los reportes. 0=Los logos salen con borde como siempre.", ClsEnumerados.Acceso.avanzado, "REPORTES") Then
            Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        End If

        O = Orden


        With O
            Me.tbxDireccion.Value = .Sucursal.direccion
            Me.tbxTelefono.Value = .Sucursal.telefono
            Me.tbxCorreo.Value = .Sucursal.Entidad.v_FirstMail


            .lst_OrdenLinea = Nothing

            Me.txtFechaImpresion.Value = "Impreso: " & ClsVariablesSesion.Instancia.FechaHora
            Me.txtNroOrdenTrabajo.Value = .nro_orden
            Me.txtFechaCreacion.Value = "Fecha: " & .fecha_hora
            Me.txtCuitEmpresa.Value = $"CUIT: {.Sucursal.Empresa.cuit}"
            Dim lstDn = New List(Of String)
            lstDn.Add(.Cliente.ApeyNom)
            lstDn.Add(.Cliente.cuitOdni)
            ' A positive cliente_sucursal_id selects the customer branch address instead of the
            ' customer's domicile.
            If .cliente_sucursal_id > 0 Then
                lstDn.Add(.ClienteSucursal.direccion)
            Else
                lstDn.Add(.Cliente.domicilio)
            End If

            lstDn.Add(.Cliente.v_telefonosLinea)
            ' Blank entries are dropped before joining, so a customer without phones gets three
            ' lines and no trailing empty one.
            Me.txtCliente.Value = String.Join($"{vbCrLf}", lstDn.FindAll(Function(x) Not String.IsNullOrWhiteSpace(x)))

            Dim lstDp = New List(Of String)
            lstDp.Add(.vProductoCliente.vProductoDescripcion)
            lstDp.Add(.vProductoCliente.vProductoMarca)
            Me.txtEquipo.Value = String.Join($"{vbCrLf}", lstDp.FindAll(Function(x) Not String.IsNullOrWhiteSpace(x)))

            Me.tbxVendedor.Value = .v_Usuario.ApeyNom()

            Me.txtFechaConsulta.Value = $"FECHA DE CONSULTA: {CDate(.fecha_compromiso).ToShortDateString}"


            ' Notes of zero or one character hide both the title and the text box. Longer notes
            ' have their braces stripped.
            If .observaciones.Length > 1 Then
                Me.txtObservaciones.Value = .observaciones.Replace("{", "").Replace("}", "")
            Else
                Me.txtTitObservaciones.Visible = False
                Me.txtObservaciones.Visible = False
            End If


            Dim s = O.getSourceLineasOrden(True, True)

            ' Each line is reduced to cantidad and descripcion. The query runs lazily, when the
            ' report reads DataSource.
            Dim s2 = From o In s Select New With {o.cantidad, o.descripcion}

            Me.DataSource = s2

        End With

        txtPie.Value = parametro.GetValor("ORDEN TRABAJO LEYENDA PIE", "", "Leyenda que sale impresa en Orden de Trabajo, si es que esta contemplado en el reporte.", ClsEnumerados.Acceso.medio, "REPORTES,VENTA")

        MostrarPropiedades(O)
    End Sub

    Private Sub MostrarPropiedades(Ord As orden)
        Dim lstProps = Ord.vPropiedadesProductoStkCliente

        ' Keeps the properties marked "OT CLIENTE" in any letter case, ordered by Propiedad.orden.
        Dim lstNewProps = lstProps.Where(Function(propPs) propPs.Propiedad.visibilidad = "OT CLIENTE").OrderBy(Function(propPs) propPs.Propiedad.orden).ToList

        If lstNewProps.Any Then

            ' Shows the matching properties on one line separated by "  |  ". If none match, the
            ' whole panel is hidden.
            Me.txtPropiedades.Value = String.Join("  |  ", lstNewProps.Select(Function(x) x.vPropriedadNombreObservacion))
        Else
            Me.pnlPropiedades.Visible = False
        End If

    End Sub


End Class
