' Fills a Telerik report for a benefit order from a factura: first a header with the session
' branch's logo and company data, then the client's personal data, the requested amount and the
' installment plan. CargarDatos is the entry point and runs CargarCabecera before
' ProcesarConsulta; both write into report text boxes and into the report parameters
' LEGAJO_CLIENTE, RAZON_SOCIAL_EMPRESA, VENCIMIENTO_CUOTA, CANT_CUOTAS and IMPORTE_CUOTA. Amounts
' and counts print both as figures and as upper-case words from Numero2Letras, and missing values
' print as dotted placeholders. Option Compare Text makes the string comparisons here
' case-insensitive.
Option Compare Text

Imports System.ComponentModel
Imports System.Linq
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones.FuncUtiles

Partial Public Class rptOrdenBeneficio
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' The order needs a Cliente with a Localidad, a Sucursal, and non-null line and payment lists,
    ''' because their members are read without checks.
    ''' </summary>
    Public Sub CargarDatos(OrdenBeneficio As factura)
        CargarCabecera()
        ProcesarConsulta(OrdenBeneficio)
    End Sub
    Private Sub ProcesarConsulta(OrdenBeneficio As factura)
        ' Dotted placeholders print when the client has no file number or the plan has no
        ' installments.
        Dim str_SinLegajo As String = "..........."
        Dim str_cero_o_mas As String = "...................................."
        With OrdenBeneficio.Cliente
            Dim ApeyNom As String
            ' The comma appears only when both parts are present, so apellido "Perez" with an
            ' empty nombre gives "Perez ".
            If Not String.IsNullOrWhiteSpace(.apellido) AndAlso Not String.IsNullOrWhiteSpace(.nombre) Then
                ApeyNom = String.Format("{0}, {1}", .apellido, .nombre)
            Else
                ApeyNom = String.Format("{0} {1}", .apellido, .nombre)
            End If
            ' If no characteristic of this type exists, the jurisdiction box keeps its designer
            ' value.
            Dim JurisdiccionCliente = .lstEntidadCaracteristica.Find(Function(x) x.Caracteristica.tipo = "CLIENTE.JURISDICCION")
            If JurisdiccionCliente IsNot Nothing Then
                txtJurisdiccion.Value = String.Format("Jurisdicción: {0}", JurisdiccionCliente.vCaracteristica)
            End If
            txtApeyNom.Value = String.Format("Apellido y Nombres: {0}", ApeyNom)
            txtFechaNacimiento.Value = String.Format("Fecha de Nacimiento: {0:d}", .fecha_nacimiento)
            txtCuil.Value = String.Format("CUIT/CUIL: {0}", .cuil)
            txtDomicilio.Value = String.Format("Domicilio: {0}", .domicilio)
            txtLocalidadProv.Value = String.Format("Localidad: {0} Prov.: {1}", .Localidad.nombre, .Localidad.v_provincia)
            txtDomicilioLaboral.Value = String.Format("Dom. Laboral: {0}", .domicilio_laboral)
            txtEmail.Value = String.Format("Email: {0}", .vFirstMail.v_email)

            txtTelLaboral.Value = "Tel. Laboral:"
            ' Line breaks are stripped, so several numbers end up on one text line.
            Dim Tel_Laboral As String = .v_telefonos(True)
            Tel_Laboral = Tel_Laboral.Replace(String.Format("{0}", vbCrLf), "")
            If Not String.IsNullOrWhiteSpace(Tel_Laboral) Then
                txtTelLaboral.Value = String.Format("Tel. Laboral: {0}", Tel_Laboral)
            End If

            txtTelefono.Value = "Tel.:"
            ' The mobile number is appended only when it differs from the work phone text, so the
            ' same number does not print twice.
            If .v_FirstTelefono("CELULAR") <> Tel_Laboral Then
                txtTelefono.Value += String.Format(" {0}", .v_FirstTelefono("CELULAR"))
            Else
                txtTelefono.Value = "Tel.:"
            End If

            Me.Report.ReportParameters("LEGAJO_CLIENTE").Value = IIf(Not String.IsNullOrWhiteSpace(.legajo), .legajo, str_SinLegajo)
        End With

        With OrdenBeneficio
            Me.Name = String.Format("Comprobante ORDEN BENEFICIO NRO {0}", .nro_factura)
            Me.Report.ReportParameters("RAZON_SOCIAL_EMPRESA").Value = String.Format("{0}", .Sucursal.v_EmpresaNombre)

            Dim ImporteSolicitado As Decimal
            ' Only the first line's price counts as the requested amount; with no lines it stays
            ' 0.
            If .lst_FacturaLinea.Any Then
                ImporteSolicitado = .lst_FacturaLinea.First.precio
            End If
            Dim ImporteSolicitado_Letras As String = Numero2Letras(ImporteSolicitado).ToUpper
            ' Produces the currency figure, a line break, then "(Pesos WORDS).", where WORDS is
            ' the upper-cased result of Numero2Letras.
            txtImporteSolicitado.Value = String.Format("{0}{1}(Pesos {2}).", String.Format("{0:C2}", ImporteSolicitado), vbCrLf, ImporteSolicitado_Letras)

            Dim CantidadCuotas As Int32
            Dim CantCuotas_Letras As String = ""
            Dim ImporteCuota As Decimal
            Dim ImporteCuota_Letras As String = ""
            ' The first payment of form "CTA CTE" supplies the plan; without one, the count and
            ' amount stay 0 and the due date stays dotted.
            Dim pago_ctacte = .lst_Pago.Find(Function(x) x.Forma_pago.tipo = "CTA CTE")
            CantidadCuotas = 0
            Me.Report.ReportParameters("VENCIMIENTO_CUOTA").Value = "..../..../........"

            If pago_ctacte IsNot Nothing Then
                CantidadCuotas = pago_ctacte.PagoCtaCte.cuotas
                CantCuotas_Letras = Numero2Letras(CantidadCuotas).ToUpper
                ImporteCuota = pago_ctacte.v_importe_cuota
                ImporteCuota_Letras = Numero2Letras(ImporteCuota).ToUpper
                Me.Report.ReportParameters("VENCIMIENTO_CUOTA").Value = String.Format("{0:d}", pago_ctacte.v_PrimerVencimiento)
            End If
            ' With 0 installments the count prints as the short placeholder and its words as the
            ' long one; with 12 it prints "12" followed by the words.
            Dim Str_cant_cuotas As String = IIf(CantidadCuotas > 0, CantidadCuotas, str_SinLegajo)
            Dim Str_importe_Cuota As String = String.Format("{0:C2}", ImporteCuota)

            ' With no plan ImporteCuota_Letras is empty, so this line ends in "(Pesos )".
            txtPlanElegido.Value = String.Format("Pagadero en {0} {1} cuotas, cada una {2} de {3} (Pesos {4})",
                                                 Str_cant_cuotas, IIf(CantidadCuotas > 0, CantCuotas_Letras, str_cero_o_mas),
                                                 vbCrLf, Str_importe_Cuota, ImporteCuota_Letras
                                                )

            txtFecha.Value = String.Format("{0:d}", .fecha)

            ' The parameter gets the raw count, 0 when there is no plan, while the text box shows
            ' the placeholder.
            Me.Report.ReportParameters("CANT_CUOTAS").Value = CantidadCuotas
            Me.Report.ReportParameters("IMPORTE_CUOTA").Value = Str_importe_Cuota
        End With
    End Sub

    Private Sub CargarCabecera()
        ' The header comes from the session branch, not from the order's Sucursal.
        picLogoEmpresa.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        If cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE Then  'Si es True elimino los bordes del logo
            picLogoEmpresa.Style.BorderStyle.Default = BorderType.None
        End If

        Dim str_Cabecera As String
        With ClsVariablesSesion.Instancia.Sucursal
            Dim Str_parte1, Str_parte2, Str_parte3, Str_parte4 As String
            Str_parte1 = String.Format("{0}, {1}", .direccion, .Localidad.vLocalidadProvincia)
            Str_parte2 = String.Format("Tel. {0}", .telefono)
            Str_parte3 = String.Format("Matricula INAES N° {0}", .Empresa.getAdicional("matricula_inaes"))
            Str_parte4 = String.Format("CUIT N° {0}", .Empresa.cuit)
            ' The four parts are joined with fixed runs of spaces into one header line.
            str_Cabecera = String.Format("{0}         {1}          {2}         {3}", Str_parte1, Str_parte2, Str_parte3, Str_parte4)
        End With
        txtDatosCabecera.Value = str_Cabecera
    End Sub
End Class
