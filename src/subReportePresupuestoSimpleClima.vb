' Fills a Telerik sub-report with a quote for one piece of equipment. The header comes from the
' shared session and the body from a presupuesto entity. A constructor must run first to build the
' layout and load the branch logo. CargarDatos then sets the text boxes and binds the quote lines
' as the report's data source.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modFunciones.FuncUtiles
Public Class subReportePresupuestoSimpleClima
    Private Presup As modEntities.presupuesto

    Public Sub New()
        Me.InitializeComponent()
        Me.picLogoEmpresa.Value = Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

    End Sub
    Public Sub New(ByVal ClsVarSesion As modEntities.ClsVariablesSesion)
        Me.InitializeComponent()
        ' Overwrites the shared session instance for every reader, so the logo and all session
        ' values later read in CargarDatos come from ClsVarSesion.
        modEntities.ClsVariablesSesion.Instancia = ClsVarSesion
        Me.picLogoEmpresa.Value = Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

    End Sub
    Public Sub CargarDatos(ByVal Presupuesto As modEntities.presupuesto, Optional ByVal MostrarImportes As Boolean = True)
        Presup = Presupuesto

        tbxSucursal.Value = modEntities.ClsVariablesSesion.Instancia.Sucursal.nombre
        tbxRazonSocial.Value = modEntities.ClsVariablesSesion.Instancia.Empresa.razonsocial
        tbxDireccion.Value = modEntities.ClsVariablesSesion.Instancia.Sucursal.direccion
        tbxTelefono.Value = modEntities.ClsVariablesSesion.Instancia.Sucursal.telefono

        ' A stored value that is not numeric leaves the validity caption unchanged; "7" is only
        ' GetValor's default.
        Dim DiasVigencia = modEntities.parametro.GetValor("PRESUPUESTO DIAS VENCIMIENTO", "7", "Numero de dias para la leyenda de vencimiento del presupuesto")

        If IsNumeric(DiasVigencia) Then
            txtPresupuestoValido.Value = "Presupuesto válido por " & DiasVigencia & " días"
        End If

        ' Each label and value pair is made visible only when the company has a non-empty value.
        If modEntities.ClsVariablesSesion.Instancia.Sucursal.Empresa.cuit.Length > 0 Then
            txtCUIT.Value = modEntities.ClsVariablesSesion.Instancia.Sucursal.Empresa.cuit
            txtLabelCUIT.Visible = True
            txtCUIT.Visible = True
        End If
        If modEntities.ClsVariablesSesion.Instancia.Sucursal.Empresa.ingreso_bruto.Length > 0 Then
            txtIngBrutos.Value = modEntities.ClsVariablesSesion.Instancia.Sucursal.Empresa.ingreso_bruto
            txtLabelIngBrutos.Visible = True
            txtIngBrutos.Visible = True
        End If

        With Presupuesto
            txtFechaImpresion.Value = modEntities.ClsVariablesSesion.Instancia.FechaHora
            txtNroPresupuesto.Value = .nro_presupuesto
            txtFechaCreacion.Value = .fechahora.Date
            ' A positive cliente_sucursal_id marks a quote for a client branch, so the branch name
            ' is added to the client name and the branch address replaces the client's.
            If .cliente_sucursal_id > 0 Then
                txtCliente.Value = String.Format("{0}  {1}", .Cliente.ApeyNom, .ClienteSucursal.nombre)
            Else
                txtCliente.Value = .Cliente.ApeyNom
            End If

            txtCuiODni.Value = .Cliente.cuitOdni
            If .cliente_sucursal_id > 0 Then
                txtDomicilio.Value = .ClienteSucursal.direccion
            Else
                txtDomicilio.Value = .Cliente.domicilio
            End If
            txtTelefono.Value = "Tel.: " & .Cliente.v_telefonos
            txtCodigo.Value = .Equipo.codigo
            txtMarca.Value = .Equipo.vMarcaModelo
            tbxVendedor.Value = .Usuario.ApeyNom
            txtVendedorTel.Value = .Usuario.v_telefonos

            Dim Observaciones = ""
            ' Notes of one character or less are dropped, and longer ones lose their braces. For
            ' notes "Urgente" and branch "Centro" the caption is "Obs.: Urgente / Centro". With no
            ' text at all, the box is hidden.
            If Presupuesto.observaciones.Length > 1 Then
                Observaciones = Presupuesto.observaciones.Replace("{", "").Replace("}", "")
            End If

            If Presupuesto.cliente_sucursal_id > 0 Then
                If Observaciones.Length <> 0 Then Observaciones = Observaciones & " / "
                Observaciones = Observaciones & Presupuesto.vClienteSucursal
            End If
            If Observaciones.Length <> 0 Then
                txtObservaciones.Value = "Obs.: " & Observaciones
            Else
                txtObservaciones.Visible = False
            End If


            If Presupuesto.forma_pago_id > 0 Then
                txtFormasPago.Value = Presupuesto.vFormaPago
            End If

            ' Only lines with a positive quantity are printed, each at its discounted price.
            Dim lst = (From pl As modEntities.presupuesto_linea In Presupuesto.lstPresupuestoLinea
                     Select New With {pl.cantidad,
                                      pl.descripcion,
                                      .precio = pl.vPrecioBonificado,
                                      pl.vTotalLinea}).Where(Function(a) a.cantidad > 0).ToList
            Me.DataSource = lst


            ' Grouping by producto_id keeps the product of the first line for each id, so a
            ' product repeated on several lines adds its benefits once.
            For Each presupProd In (From pl In Presupuesto.lstPresupuestoLinea
                                    Group By pl.producto_id
                                    Into Group
                               Select Group.First.Producto).ToList
                ' Matches BENEFICIOS whatever the spacing or case, and appends each value with a
                ' line break.
                For Each propiedadProducto In presupProd.lst_PropiedadProducto.FindAll(Function(x) x.Propiedad.nombre.Trim.ToUpper = "BENEFICIOS")
                    txtBeneficios.Value += propiedadProducto.valor & vbCrLf
                Next
            Next

            txtBeneficios.Visible = txtBeneficios.Value.Length <> 0
            ' False hides the amounts but still lists quantities and descriptions.
            txtTotal.Visible = MostrarImportes
            txtPrecio.Visible = MostrarImportes
            txtSubtotal.Visible = MostrarImportes
        End With
    End Sub

End Class
