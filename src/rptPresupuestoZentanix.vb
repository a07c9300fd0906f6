' Fills a Telerik report for a budget quote from the session singleton and a presupuesto. Either
' constructor puts the branch header logo on the report, and the second one first replaces
' ClsVariablesSesion.Instancia with the session passed in. CargarDatos must be called next: it
' fills header fields from the session and the quote, then binds the report to the quote's lines.
Imports modEntities
Imports modFunciones

Partial Public Class rptPresupuestoZentanix
    Inherits Telerik.Reporting.Report
    Private Presup As presupuesto
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Sub New(ByVal ClsVarSesion As ClsVariablesSesion)

        ' This call is required by the designer.
        InitializeComponent()
        ' The session is swapped in before the logo is read, so the logo and CargarDatos both use
        ' the session passed in.
        modEntities.ClsVariablesSesion.Instancia = ClsVarSesion
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub CargarDatos(Presupuesto As modEntities.presupuesto)

        Presup = Presupuesto

        txtPie.Value = "Condiciones:" & vbNewLine
        txtPie.Value &= "# Los precios son finales e incluyen IVA" & vbNewLine
        txtPie.Value &= "# Efectivo / Cheque / Deposito o Transferencia" & vbNewLine
        txtPie.Value &= $"# {ClsVariablesSesion.Instancia.Sucursal.Empresa.razonsocial} CUIT: {ClsVariablesSesion.Instancia.Sucursal.Empresa.cuit} DGR: {ClsVariablesSesion.Instancia.Empresa.ingreso_bruto}"

        ' ocultamos footer
        txtPie.Visible = False
        tbxDireccion.Value = ClsVariablesSesion.Instancia.Sucursal.direccion
        tbxTelefono.Value = ClsVariablesSesion.Instancia.Sucursal.telefono

        ' Only a numeric parameter value sets the legend, so "7" gives "Presupuesto valido por 7
        ' dias"; any other value leaves the field as designed.
        Dim ds As String = parametro.GetValor("PRESUPUESTO DIAS VENCIMIENTO", "7", "Numero de dias para la leyenda de vencimiento del presupuesto")
        If IsNumeric(ds) Then
            Me.txtPresupuestoValido.Value = "Presupuesto valido por " & ds & " dias"
        End If

        With Presupuesto
            txtFechaImpresion.Value = ClsVariablesSesion.Instancia.FechaHora
            txtNroPresupuesto.Value = .nro_presupuesto
            txtFechaCreacion.Value = .fechahora.Date
            txtCliente.Value = .Cliente.ApeyNom
            txtCuiODni.Value = .Cliente.cuitOdni
            txtDomicilio.Value = .Cliente.domicilio
            tbxVendedor.Value = .Usuario.ApeyNom

            ' Observations longer than one character are shown without braces, so "{ok}" prints as
            ' "ok". Shorter ones hide the field, and a Nothing value would throw here.
            If Presupuesto.observaciones.Length > 1 Then
                Me.txtObservaciones.Value = Presupuesto.observaciones.Replace("{", "").Replace("}", "")
            Else
                Me.txtObservaciones.Visible = False
            End If

            If Presupuesto.forma_pago_id > 0 Then
                Me.txtFormasPago.Value = Presupuesto.vFormaPago
            End If

            ' Each line becomes a row whose precio column is the discounted price. Lines with zero
            ' or negative quantity are dropped, and the rest become the report's data.
            Dim DataSource = (From pl As presupuesto_linea In Presupuesto.lstPresupuestoLinea
                              Select New With {pl.v_Codigo, pl.cantidad, pl.descripcion, .precio = pl.vPrecioBonificado, pl.vTotalLinea})

            Dim lst As IList

            lst = DataSource.Where(Function(a) a.cantidad > 0).ToList

            Me.DataSource = lst

        End With


    End Sub

End Class
