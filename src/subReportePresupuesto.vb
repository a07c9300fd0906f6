' Fills a Telerik report with one quote: the header from the branch and company in the shared
' session instance, the client and seller from the quote, and one detail row per quote line. Both
' constructors load the branch logo from ClsVariablesSesion.Instancia, so that instance must be
' set before construction. After that, CargarDatos must be called to set the fields, the
' visibility of the optional fields, the detail DataSource and the benefit text.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Linq
Imports modEntities
Imports modFunciones

Public Class subReportePresupuesto

    ''' <summary>
    ''' Set by CargarDatos and read only within that method.
    ''' </summary>
    Dim Presup As presupuesto

    Public Sub New()
        Me.InitializeComponent()
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub

    Public Sub New(ByVal ClsVarSesion As ClsVariablesSesion)
        Me.InitializeComponent()
        ' Replaces the shared session instance, so every later reader of Instancia sees this
        ' session, not only this report.
        ClsVariablesSesion.Instancia = ClsVarSesion
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
    End Sub

    Public Sub CargarDatos(ByVal Presupuesto As presupuesto)
        Presup = Presupuesto

        tbxSucursal.Value = ClsVariablesSesion.Instancia.Sucursal.nombre
        tbxRazonSocial.Value = ClsVariablesSesion.Instancia.Empresa.razonsocial
        tbxDireccion.Value = ClsVariablesSesion.Instancia.Sucursal.direccion

        ' Phone, mobile and mail get a value and are made visible only when not blank; otherwise
        ' their visibility is left as it was.
        If Not String.IsNullOrWhiteSpace(ClsVariablesSesion.Instancia.Sucursal.telefono) Then
            tbxTelefono.Value = ClsVariablesSesion.Instancia.Sucursal.telefono
            lblTelefono.Visible = True
            tbxTelefono.Visible = True
        End If

        If Not String.IsNullOrWhiteSpace(ClsVariablesSesion.Instancia.Sucursal.celular) Then
            tbxCelular.Value = ClsVariablesSesion.Instancia.Sucursal.celular
            lblCelular.Visible = True
            tbxCelular.Visible = True
        End If

        If Not String.IsNullOrWhiteSpace(ClsVariablesSesion.Instancia.Sucursal.Entidad.v_FirstMail) Then
            tbxMail.Value = ClsVariablesSesion.Instancia.Sucursal.Entidad.v_FirstMail
            lblMail.Visible = True
            tbxMail.Visible = True
        End If

        ' Uses the quote's DIAS_VALIDEZ extra when it is numeric, else the configured default; for
        ' example "15" prints "Presupuesto válido por 15 días".
        Dim vDiasValidez As String = Presup.getAdicional("DIAS_VALIDEZ")
        If String.IsNullOrWhiteSpace(vDiasValidez) OrElse Not IsNumeric(vDiasValidez) Then
            vDiasValidez = CStr(cfg_Configuracion.Param_PRESUPUESTO_DIAS_VENCIMIENTO)
        End If

        If IsNumeric(vDiasValidez) Then txtPresupuestoValido.Value = String.Format("Presupuesto válido por {0} días", Val(vDiasValidez))

        ' cuit must not be Nothing; an empty string leaves the label and value as they were.
        If ClsVariablesSesion.Instancia.Sucursal.Empresa.cuit.Length > 0 Then
            txtCUIT.Value = ClsVariablesSesion.Instancia.Sucursal.Empresa.cuit
            txtLabelCUIT.Visible = True
            txtCUIT.Visible = True
        End If

        If ClsVariablesSesion.Instancia.Sucursal.Empresa.ingreso_bruto.Length > 0 Then
            txtIngBrutos.Value = ClsVariablesSesion.Instancia.Sucursal.Empresa.ingreso_bruto
            txtLabelIngBrutos.Visible = True
            txtIngBrutos.Visible = True
        End If

        With Presupuesto
            txtFechaImpresion.Value = CStr(ClsVariablesSesion.Instancia.FechaHora)
            txtNroPresupuesto.Value = .nro_presupuesto
            txtFechaCreacion.Value = CStr(.fechahora.Date)
            txtCliente.Value = .Cliente.ApeyNom
            txtCuiODni.Value = .Cliente.cuitOdni
            txtDomicilio.Value = .Cliente.domicilio
            txtTelefono.Value = "Tel.: " & .Cliente.v_telefonos

            ' Under Option Compare Text this <> is case-insensitive; any value other than "1"
            ' hides the seller, though its value is still set.
            If "1" <> parametro.GetValor("MOSTRAR ATENDIDO POR PRESUPUESTO", "1", "En el reporte de Presupuesto se muestra el nombre del vendedor en ATENDIDO POR") Then
                TextBox14.Visible = False
                tbxVendedor.Visible = False
            End If
            tbxVendedor.Value = .Usuario.ApeyNom

            Dim pVal As String = parametro.GetValor("PRODUCTO CANTIDAD CON DECIMALES", "NO", "SI: si es sistema maneja cantidades de productos con decimales, NO: si solo maneja cantidades entera")

            ' String.Equals ignores Option Compare and is case-sensitive, so "NO" gives whole
            ' quantities while "no" or "SI" gives two decimals.
            If pVal.Equals("NO") Then
                Me.txtCantidad.Format = "{0:N0}"
            Else
                Me.txtCantidad.Format = "{0:N2}"
            End If

            ' Observations of one character or none hide the box; braces are removed from longer
            ' text.
            If Presupuesto.observaciones.Length > 1 Then
                Me.txtObservaciones.Value = "Observaciones: " & Presupuesto.observaciones.Replace("{", "").Replace("}", "")
            Else
                txtObservaciones.Visible = False
            End If

            If Presupuesto.forma_pago_id > 0 Then
                txtFormasPago.Value = Presupuesto.vFormaPago
            End If


            ' Lines are sorted by vOrdenAdic and projected to the fields the detail binds:
            ' cantidad, descripcion, precio and vTotalLinea. Lines with quantity zero or below are
            ' dropped.
            Dim lPresupLinea = (From pl In .lstPresupuestoLinea.OrderBy(Function(x) x.vOrdenAdic).ToList
                                Select pl.cantidad, pl.descripcion, precio = pl.vPrecioBonificado, pl.vTotalLinea
                                Where cantidad > 0).ToList

            Me.DataSource = lPresupLinea

            ' Grouping by producto_id lists each product once, so its benefits are not repeated
            ' for duplicate lines; a property counts as a benefit when its trimmed, upper-cased
            ' name is BENEFICIOS.
            For Each producto As producto In (From pl In Presupuesto.lstPresupuestoLinea
                      Group By producto_id = pl.producto_id Into Group = Group
                      Select prod = Group.First.Producto).ToList

                For Each bene As propiedad_producto In producto.lst_PropiedadProducto.FindAll(Function(x) x.Propiedad.nombre.Trim().ToUpper() = "BENEFICIOS")
                    txtBeneficios.Value &= bene.valor & vbNewLine
                Next
            Next

            ' The benefits box stays visible only if at least one benefit was appended.
            Me.txtBeneficios.Visible = (Me.txtBeneficios.Value.Length > 0)
        End With
    End Sub

End Class
