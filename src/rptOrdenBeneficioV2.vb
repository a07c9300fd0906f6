' Builds a Telerik report that prints one order twice: once as the supplier's original and once as
' the member's duplicate. CargarDatos fills the header from the session's branch and picks the
' title. It then builds one DatosOrden row per copy through ObtenerDatos and sets the rows as
' DataSource, so the report's bound items repeat for each copy. UsarFormato lets callers decide
' whether this V2 layout applies, based on a point-of-sale setting. Option Compare Text makes the
' = string comparisons in this file case-insensitive.
Option Compare Text

Imports modEntities
Imports modFunciones

Public Partial Class rptOrdenBeneficioV2
	Inherits Telerik.Reporting.Report

	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	Public Const ADICIONAL_FORMATO = "formato_orden_beneficio"
	Public Const FORMATO_V2 = "V2"

	Private Const COPIA_PROVEEDOR = "ORIGINAL: PROVEEDOR"
	Private Const COPIA_SOCIO = "DUPLICADO: SOCIO"
	''' <summary>
	''' Returns False when the order or its point of sale is missing. Otherwise it returns True only
	''' when that point of sale's "formato_orden_beneficio" additional, once trimmed, equals "V2".
	''' For example, " v2 " becomes "V2" and gives True.
	''' </summary>
	Public Shared Function UsarFormato(OrdenBeneficio As factura) As Boolean
		'Agregar un Adicional a la Sucursal
		'{"formato_orden_beneficio": "V2"}
		If OrdenBeneficio Is Nothing OrElse OrdenBeneficio.Pto_vta Is Nothing Then Return False
		Dim adiFormatoOB As String = OrdenBeneficio.Pto_vta.Adicional.getAdicional(ADICIONAL_FORMATO)
		Return Not String.IsNullOrWhiteSpace(adiFormatoOB) AndAlso adiFormatoOB.Trim.ToUpper = FORMATO_V2
	End Function
	Public Shared Function getTituloOrden() As String
		' Looks up the service configured for these orders. If none is found, the description is
		' empty and the title falls back to "ORDEN DE BENEFICIO". String.Contains ignores Option
		' Compare Text, which is why the description is upper-cased first. For example, "Compra a
		' proveedores" gives "ORDEN DE COMPRA".
		Dim servicioOB = ClsEnumerados.Instancia.lstServicio.Find(Function(x) x.id = cfg_Configuracion.Param_ID_SERVICIO_ORDEN_BENEFICIO)
		Dim strServicioOB As String = If(servicioOB?.descripcion, "").ToUpper
		If strServicioOB.Contains("COMPRA") OrElse strServicioOB.Contains("PROVEED") Then
			Return "ORDEN DE COMPRA"
		Else
			Return "ORDEN DE BENEFICIO"
		End If
	End Function
	Public Sub CargarDatos(OrdenBeneficio As factura)
		' The header depends only on session data, not on the order, so it can be loaded first.
		CargarCabecera()

		Dim tituloOrden As String = getTituloOrden()
		Me.Name = $"Comprobante {tituloOrden} NRO {OrdenBeneficio.nro_factura}"

		' The two rows differ only in Copia, and the list order sets the print order: the supplier
		' original comes first.
		Dim Copias As New List(Of DatosOrden) From {
			ObtenerDatos(OrdenBeneficio, tituloOrden, COPIA_PROVEEDOR),
			ObtenerDatos(OrdenBeneficio, tituloOrden, COPIA_SOCIO)
		}
		Me.DataSource = Copias
	End Sub
	Private Function ObtenerDatos(OrdenBeneficio As factura, titulo As String, copia As String) As DatosOrden
		' These dots are printed wherever a value is missing, leaving a blank line to fill in by
		' hand.
		Dim stringNull = "..........."
		Dim dtoNuevo As New DatosOrden With {
				.Titulo = titulo,
				.Copia = copia
			}

		With OrdenBeneficio
			dtoNuevo.NroOrden = $"N° {.nro_factura}"
			dtoNuevo.Fecha = $"Fecha: {.fecha:d}"
			dtoNuevo.Empresa = $"{CStr(.Sucursal.v_EmpresaNombre)}"
			dtoNuevo.Observacion = CStr(If(.observacion, ""))
		End With

		'------------------------------------------------------------------------------------------
		'Datos Socio
		'------------------------------------------------------------------------------------------	
		With OrdenBeneficio.Cliente
			Dim strApellidoNombre As String
			' With both parts present the result is "Perez, Juan". With only one part, that part
			' is printed alone with no stray comma or space.
			If Not String.IsNullOrWhiteSpace(.apellido) AndAlso Not String.IsNullOrWhiteSpace(.nombre) Then
				strApellidoNombre = $"{.apellido}, {.nombre}"
			Else
				strApellidoNombre = $"{.apellido} {.nombre}".Trim
			End If
			dtoNuevo.SocioNombre = $"Apellido y Nombres: {strApellidoNombre}"
			' The raw member number is kept separately from the labeled SocioLegajo, so the layout
			' can bind either one.
			dtoNuevo.Legajo = If(Not String.IsNullOrWhiteSpace(.legajo), .legajo, stringNull)
			dtoNuevo.SocioLegajo = $"Socio N°: {dtoNuevo.Legajo}"
			dtoNuevo.SocioCuil = $"CUIT/CUIL: {.cuil}"

			dtoNuevo.SocioDomicilio = $"Domicilio: {.domicilio}"
			dtoNuevo.SocioLocalidad = $"Localidad: {.Localidad.nombre}  Prov.: {.Localidad.v_provincia}"
			' Asks for the member's "CELULAR" phone. Carriage returns are removed so the value
			' does not add blank lines to the text box.
			dtoNuevo.SocioTelefono = $"Tel.: {.v_FirstTelefono("CELULAR")}".Replace(vbCr, "")
			dtoNuevo.SocioEmail = $"Email: {.vFirstMail?.v_email}"

			'Jurisdiccion
			dtoNuevo.SocioJurisdiccion = "Jurisdicción:"
			' If the member has no characteristic of type "CLIENTE.JURISDICCION", the label prints
			' with no value.
			Dim caracJurisdiccion = .lstEntidadCaracteristica.Find(Function(x) x.Caracteristica.tipo = "CLIENTE.JURISDICCION")
			If caracJurisdiccion IsNot Nothing Then
				dtoNuevo.SocioJurisdiccion = $"Jurisdicción: {caracJurisdiccion.vCaracteristica}"
			End If
		End With
		'------------------------------------------------------------------------------------------
		'Datos Proveedor
		'------------------------------------------------------------------------------------------		
		With OrdenBeneficio.ProveedorOrdenBeneficio
			dtoNuevo.ProvRazonSocial = $"Razón Social: {.razon_social}"
			' A supplier number of zero or less prints the placeholder dots instead.
			dtoNuevo.ProvLegajo = $"Proveedor N°: {IIf(.legajo > 0, .legajo, stringNull)}"
			dtoNuevo.ProvNombreFantasia = $"Nombre Fantasía: {.fnombre}"
			dtoNuevo.ProvCondIva = $"Cond. IVA: {.condicioniva}"

			With .Entidad
				dtoNuevo.ProvCuit = $"CUIT: {.cuil}"
				dtoNuevo.ProvDomicilio = $"Domicilio: {.domicilio}"
				dtoNuevo.ProvLocalidad = $"Localidad: {.Localidad.nombre}  Prov.: {.Localidad.v_provincia}"
				dtoNuevo.ProvTelefono = $"Tel.: {.v_FirstTelefono}".Replace(vbCr, "")
			End With
		End With
		'------------------------------------------------------------------------------------------
		'Detalle de la Orden
		'------------------------------------------------------------------------------------------		
		With OrdenBeneficio
			Dim dImporte As Decimal
			' The amount comes only from the first line's price. With no lines it stays 0 and is
			' still printed, both as currency and in words.
			If .lst_FacturaLinea.Any Then
				dImporte = .lst_FacturaLinea.First.precio
			End If
			Dim strImporte = FuncUtiles.Numero2Letras(dImporte).ToUpper
			dtoNuevo.Importe = $"{String.Format("{0:C2}", dImporte)}{vbCrLf}(Pesos {strImporte})."
			'Plan Pago
			Dim cCuotas As Integer = 0
			Dim dImporteCuota As Decimal
			dtoNuevo.Vencimiento = "..../..../........"
			' Only the first payment whose form type is "CTA CTE" defines the plan. Without one,
			' the installment count and amount stay 0 and the due date keeps its dotted mask.
			Dim pago = .lst_Pago.Find(Function(x) x.Forma_pago.tipo = "CTA CTE")
			If pago IsNot Nothing Then
				cCuotas = pago.PagoCtaCte.cuotas
				dImporteCuota = pago.v_importe_cuota
				dtoNuevo.Vencimiento = $"{pago.v_PrimerVencimiento:d}"
			End If
			dtoNuevo.CantCuotas = CStr(IIf(cCuotas > 0, cCuotas, stringNull))
			dtoNuevo.ImporteCuota = $"{dImporteCuota:C2}"
			' For example, 3 installments of 500 give both numbers in digits and in Numero2Letras
			' words. With no installments, both blanks are dotted.
			If cCuotas > 0 Then
				Dim strCantidadCuotas = FuncUtiles.Numero2Letras(cCuotas).ToUpper
				Dim strImporteCuotas = FuncUtiles.Numero2Letras(dImporteCuota).ToUpper
				dtoNuevo.Plan = $"Pagadero en {cCuotas} ({strCantidadCuotas}) cuotas, cada una{vbCrLf}de {dtoNuevo.ImporteCuota} (Pesos {strImporteCuotas})."
			Else
				dtoNuevo.Plan = $"Pagadero en {stringNull} cuotas, cada una de $ {stringNull}"
			End If
		End With

		Return dtoNuevo
	End Function
#Region "Clases Auxiliares"
	''' <summary>
	''' One instance per printed copy. Every value is a ready-formatted string that already includes
	''' its label, so report items only need to bind property names.
	''' </summary>
	Public Class DatosOrden

		Public Property Titulo As String
		Public Property Copia As String

		Public Property NroOrden As String
		Public Property Fecha As String
		Public Property Empresa As String
		Public Property Legajo As String

		Public Property SocioNombre As String
		Public Property SocioLegajo As String
		Public Property SocioCuil As String
		Public Property SocioJurisdiccion As String
		Public Property SocioDomicilio As String
		Public Property SocioLocalidad As String
		Public Property SocioTelefono As String
		Public Property SocioEmail As String

		Public Property ProvRazonSocial As String
		Public Property ProvLegajo As String
		Public Property ProvNombreFantasia As String
		Public Property ProvCuit As String
		Public Property ProvDomicilio As String
		Public Property ProvLocalidad As String
		Public Property ProvTelefono As String
		Public Property ProvCondIva As String

		Public Property Importe As String
		Public Property Plan As String
		Public Property CantCuotas As String
		Public Property ImporteCuota As String
		Public Property Vencimiento As String
		Public Property Observacion As String

	End Class
#End Region

	''' <summary>
	''' Logo, address, phone and CUIT come from the session's branch, not from the order's branch.
	''' The logo border is removed when the configuration flag asks for it.
	''' </summary>
	Private Sub CargarCabecera()
		'Logo del Cliente
		picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
		If cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE Then
			picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
		End If

		Dim strCabecera As String
		With ClsVariablesSesion.Instancia.Sucursal
			Dim strDomicilio = $"{.direccion}, {.Localidad.vLocalidadProvincia}"
			Dim strTelefono = $"Tel. {.telefono}"
			' The INAES registration number is read from the company's "matricula_inaes"
			' additional.
			Dim strMatricula = $"Matricula INAES N° {.Empresa.getAdicional("matricula_inaes")}"
			Dim strCuit As String = $"CUIT N° {.Empresa.cuit}"
			strCabecera = $"{strDomicilio}         {strTelefono}          {strMatricula}         {strCuit}"
		End With
		txtDatosCabecera.Value = strCabecera
	End Sub
End Class
