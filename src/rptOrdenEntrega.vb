Imports Telerik.Reporting
Imports modEntities
Imports modFunciones

Partial Public Class rptOrdenEntrega
    Inherits Telerik.Reporting.Report

    Sub New(VariableSesion As ClsVariablesSesion)
        InitializeComponent()
        ' Sets the shared session instance, which every later reader of
        ' ClsVariablesSesion.Instancia in the process sees. CargarDatos reads it, so it must be
        ' set before loading.
        ClsVariablesSesion.Instancia = VariableSesion
    End Sub
    Sub CargarDatos(OrdenEntrega As orden_entrega)
        pblogo1.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtCUIT.Value = "C.U.I.T.:" & ClsVariablesSesion.Instancia.Sucursal.Entidad.cuil
        txtCUIT.Value &= ClsVariablesSesion.Instancia.Sucursal.Entidad.iva

        With ClsVariablesSesion.Instancia.Sucursal
            txtDatos.Value = ClsVariablesSesion.Instancia.Empresa.razonsocial
            txtDatos.Value &= vbNewLine & .direccion & " Tel.:" & .telefono & vbNewLine
            txtDatos.Value &= .Localidad.nombre & " - " & .Localidad.Provincia.nombre & vbCrLf
        End With


        txtUsuario1.Value = CType(ClsVariablesSesion.Instancia.Usuario, entidad).ApeyNom

        txtUsuario2.Value = CType(ClsVariablesSesion.Instancia.Usuario, entidad).ApeyNom

        txtFechaHoraImpresion1.Value = String.Format("{0:d/M/yyyy HH:mm}", ClsMain.FechaHora)

        txtFechaHoraImpresion2.Value = String.Format("{0:d/M/yyyy HH:mm}", ClsMain.FechaHora)

        ' One row per product, warehouse, delivery type and delivery date, taken only from lines
        ' with pending quantity above zero. If no line is pending, the report gets an empty list.
        ' Order, customer, invoice and address fields come from the first line of each group.
        ' Cantidad sums cantidad, so lines with 2 and 3 give 5. IIf evaluates both branches,
        ' so both must be readable even when the other one is chosen. The user is the invoice user
        ' when that name is non-empty, otherwise v_Usuario. Rows are sorted by description.
        Dim ListaDatos = (From oel In OrdenEntrega.lstOrdenEntregaLinea Where oel.v_CantidadPendienteEntrega > 0
                   Group By oel.producto_id, oel.deposito_id, oel.tipo_entrega, oel.fecha_entrega
                   Into Group
                   Select deposito_id = Group.First.deposito_id, sucursal_id = Group.First.Deposito.Sector.sucursal_id,
                    orden = Group.First.Orden_entrega.nro_orden,
                    fecha_entrega = Group.First.fecha_entrega.Date,
                    fecha = Group.First.Orden_entrega.fechahora.Date,
                        clientesuc = IIf(Group.First.Orden_entrega.Cliente_sucursal.v_NombreDireccion.Length > 0, Group.First.Orden_entrega.Cliente_sucursal.v_NombreDireccion & " (" & Group.First.Orden_entrega.Cliente_sucursal.observaciones & ")", Group.First.Orden_entrega.Entidad.domicilio),
                        observaciones = Group.First.Orden_entrega.observacion,
                        horario = Group.First.Orden_entrega.horario, factura = Group.First.Orden_entrega.nro_factura,
                        cliente = Group.First.Orden_entrega.Entidad.AyN, dni = Group.First.Orden_entrega.Entidad.nro_documento,
                        domicilioTelefono = Group.First.Orden_entrega.Entidad.domicilio & " (" & Group.First.Orden_entrega.Entidad.v_telefonos & " )",
                    vendedor = IIf(CType(Group.First.Factura_linea.Factura.Usuario, entidad).ApeyNom.Length > 0, CType(Group.First.Factura_linea.Factura.Usuario, entidad).ApeyNom, Group.First.Orden_entrega.v_Usuario),
                    Suc = Group.First.Deposito.Sector.Sucursal.nombre,
                     Cantidad = Group.Sum(Function(x) x.cantidad),
                     CodBarra = Group.First.cod_bar, Descripcion = Group.First.descripcion, Entrega = Group.First.v_Deposito,
                     v_TipoComprobante = Group.First.Factura_linea.Factura.v_TipoComprobante,
                     NroExpediente = IIf(Group.First.Factura_linea.Factura.ticket_proforma.Length > 0, "Exp.N°: " & Group.First.Factura_linea.Factura.ticket_proforma, "")).OrderBy(Function(a) a.Descripcion).ToList

        Me.DataSource = ListaDatos

        ' The second header copies the first, so it must run after the first header's values are
        ' set. This keeps both copies identical.
        pblogo2.Value = pblogo1.Value
        txtCuit2.Value = txtCUIT.Value
        txtDatos2.Value = txtDatos.Value

        ' The title is only replaced for credit-note returns. Otherwise the title set in the
        ' designer stays.
        If OrdenEntrega.v_EsDeNotaDeCredito Then
            TextBox39.Value = "RECEPCIÓN"
            TextBox26.Value = "RECEPCIÓN"
        End If
    End Sub
End Class
