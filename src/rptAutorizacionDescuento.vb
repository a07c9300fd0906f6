' Builds a one-page purchase authorization report for an invoice that has a "CTA CTE" payment.
' Corresponde tells callers whether such a payment exists. CargarDatos fills the header with the
' logo and branch text, names the report after the invoice number, and binds one DatosAutorizacion
' row built by ObtenerDatos. Every field in that row is preformatted text, and dotted placeholders
' stand in where there is no customer number, instalment count or due date. Option Compare Text
' makes string equality tests such as "CTA CTE" and "CLIENTE.JURISDICCION" case-insensitive.
Option Compare Text
Imports Telerik.Reporting
Imports modEntities

Partial Public Class rptAutorizacionDescuento
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub
    Private Const TITULO As String = "AUTORIZACIÓN DE COMPRA EN PROVEEDURÍA"

#Region "Metodos Varios"
    ''' <summary>
    ''' Returns False rather than throwing when the invoice or its payment list is Nothing.
    ''' </summary>
    Public Shared Function Corresponde(ByVal Factura As factura) As Boolean
        Return getPagoCtaCte(Factura) IsNot Nothing
    End Function
    Private Shared Function getPagoCtaCte(ByVal Factura As factura) As pago
        If Factura Is Nothing OrElse Factura.lst_Pago Is Nothing Then
            Return Nothing
        End If
        ' Find returns the first match in list order, so if there are several "CTA CTE" payments,
        ' only the first one is used here and in ObtenerDatos. Payments without a Forma_pago are
        ' skipped.
        Return Factura.lst_Pago.Find(Function(x) x.Forma_pago IsNot Nothing AndAlso x.Forma_pago.tipo = "CTA CTE")
    End Function
    ''' <summary>
    ''' Does not check Corresponde, so an invoice without a "CTA CTE" payment still renders, with
    ''' zero amounts and placeholders. Factura must not be Nothing.
    ''' </summary>
    Public Sub CargarDatos(ByVal Factura As factura)
        Me.CargarCabecera(Factura)
        Me.Name = String.Format("Autorizacion de Compra {0}", Factura.v_PrefijoTipoNro).Replace(",", ".")
        ' A single-element list gives the report's bindings exactly one row to read from.
        Me.DataSource = New List(Of DatosAutorizacion) From {Me.ObtenerDatos(Factura)}
    End Sub
    ''' <summary>
    ''' Contiene los posibles contenidos del reporte. Se carga aquí
    ''' la información solo para evitar refrescar la presentación del reporte sin 
    ''' tener los datos cargados.</summary>
    Public Class DatosAutorizacion
        Public Property Titulo As String
        Public Property Comprobante As String
        Public Property NroComprobante As String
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
        Public Property Importe As String
        Public Property Plan As String
        Public Property CantCuotas As String
        Public Property ImporteCuota As String
        Public Property Vencimiento As String
    End Class
    Private Function ObtenerDatos(ByVal Factura As factura) As DatosAutorizacion
        ' Dotted text leaves a blank on the printed form to be filled in by hand.
        Dim PorDefinir As String = "..........."
        Dim r As New DatosAutorizacion With {
            .Titulo = TITULO
        }
        With Factura
            r.Comprobante = .v_PrefijoTipoNro
            r.NroComprobante = String.Format("Comprobante: {0}", .v_PrefijoTipoNro)
            r.Fecha = String.Format("Fecha: {0:d}", .fecha)
            ' Uses the same fallback as CargarCabecera: a missing branch, or one with an id of 0
            ' or less, is replaced by the session's branch.
            r.Empresa = String.Format("{0}", If(.Sucursal Is Nothing OrElse .Sucursal.id <= 0, ClsVariablesSesion.Instancia.Sucursal, .Sucursal).v_EmpresaNombre)
        End With
        With Factura.Cliente
            Dim APELLIDO_NOMBRE As String
            ' The comma appears only when both parts exist: apellido "A" with nombre "B" gives "A,
            ' B", while "A" alone gives "A" after Trim.
            If Not String.IsNullOrWhiteSpace(.apellido) AndAlso Not String.IsNullOrWhiteSpace(.nombre) Then
                APELLIDO_NOMBRE = String.Format("{0}, {1}", .apellido, .nombre)
            Else
                APELLIDO_NOMBRE = String.Format("{0} {1}", .apellido, .nombre).Trim
            End If
            r.SocioNombre = String.Format("Apellido y Nombres: {0}", APELLIDO_NOMBRE)
            ' Legajo holds the bare value or the placeholder, and SocioLegajo adds the label to
            ' it.
            r.Legajo = If(String.IsNullOrWhiteSpace(.legajo), PorDefinir, .legajo)
            r.SocioLegajo = String.Format("Socio N°: {0}", r.Legajo)

            r.SocioCuil = String.Format("CUIT/CUIL: {0}", .cuil)
            r.SocioDomicilio = String.Format("Domicilio: {0}", .domicilio)
            r.SocioLocalidad = String.Format("Localidad: {0}  Prov.: {1}", .Localidad.nombre, .Localidad.v_provincia)
            r.SocioTelefono = String.Format("Tel.: {0}", .v_FirstTelefono("CELULAR")).Replace(vbCr, "")
            ' The null-conditional operator yields "Email: " with nothing after it when there is
            ' no first mail.
            r.SocioEmail = String.Format("Email: {0}", .vFirstMail?.v_email)

            r.SocioJurisdiccion = "Jurisdicción:"
            ' If no characteristic matches, the label stays without a value.
            Dim car As entidad_caracteristica = .lstEntidadCaracteristica.Find(Function(x) x.Caracteristica.tipo = "CLIENTE.JURISDICCION")
            If car IsNot Nothing Then
                r.SocioJurisdiccion = String.Format("Jurisdicción: {0}", car.vCaracteristica)
            End If
        End With
        ' These zeros remain when there is no "CTA CTE" payment, so the amount prints as zero in
        ' figures and in words.
        Dim Cuotas As Integer = 0 : Dim ImporteCuota As Decimal = 0 : Dim ImporteTot As Decimal = 0
        r.Vencimiento = "..../..../........"
        Dim PagoCtaCte As pago = getPagoCtaCte(Factura)
        If PagoCtaCte IsNot Nothing Then
            With PagoCtaCte
                Cuotas = .PagoCtaCte.cuotas
                ImporteCuota = .v_importe_cuota
                r.Vencimiento = String.Format("{0:d}", .v_PrimerVencimiento)
                ' Applies the percentage surcharge. ImportePesos 1000 with recargo 10 gives 1000 ×
                ' 1.1 = 1100.00, and a half cent such as 0.005 rounds up to 0.01.
                ImporteTot = Math.Round(.ImportePesos * (1 + (.recargo / 100)), 2, MidpointRounding.AwayFromZero)
            End With
        End If
        '-- IMPORTE
        Dim sTot As String = modFunciones.FuncUtiles.Numero2Letras(CStr(ImporteTot)).ToUpper.Trim
        ' The currency format follows the current culture, and vbCrLf puts the amount in words on
        ' a second line.
        r.Importe = String.Format("{0}{1}(Pesos {2}).", String.Format("{0:C2}", ImporteTot), vbCrLf, sTot)
        '-- PLAN DE PAGO (CUOTAS)
        r.CantCuotas = IIf(Cuotas > 0, Cuotas, PorDefinir)
        r.ImporteCuota = String.Format("{0:C2}", ImporteCuota)
        ' The instalment amount comes from v_importe_cuota, not from the total divided by Cuotas,
        ' so the two figures are computed independently.
        If Cuotas > 0 Then
            Dim s As String = modFunciones.FuncUtiles.Numero2Letras(CStr(Cuotas)).ToUpper.Trim
            Dim sImporte As String = modFunciones.FuncUtiles.Numero2Letras(CStr(ImporteCuota)).ToUpper.Trim
            r.Plan = String.Format("Pagadero en {0} ({1}) cuotas, cada una{2}de {3} (Pesos {4}).", Cuotas, s, vbCrLf, r.ImporteCuota, sImporte)
        Else
            r.Plan = String.Format("Pagadero en {0} cuotas, cada una de $ {1}", PorDefinir, PorDefinir)
        End If
        Return r
    End Function
    Private Sub CargarCabecera(ByVal Factura As factura)
        Dim Sucursal As sucursal = Factura.Sucursal
        If Sucursal Is Nothing OrElse Sucursal.id <= 0 Then
            Sucursal = ClsVariablesSesion.Instancia.Sucursal
        End If
        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(Sucursal.pic_header_reporte)
        ' A configuration flag removes the logo's default border.
        If cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE Then
            picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        End If
        '------  DATOS EN TEXTO DE LA EMPRESA
        With Sucursal
            Dim s As String = String.Format("{0}, {1}", .direccion, .Localidad.vLocalidadProvincia)
            Dim Mat As String = String.Format("Matricula INAES N° {0}", .Empresa.getAdicional("matricula_inaes"))
            Dim cuit As String = String.Format("CUIT N° {0}", .Empresa.cuit)
            Dim tNew As New List(Of String) From {s}
            Dim Telefono As String = getTelefonoSucursal(Sucursal)
            If Telefono.Length > 0 Then
                tNew.Add(String.Format("Tel. {0}", Telefono))
            End If
            tNew.Add(Mat)
            tNew.Add(cuit)
            ' Segments are joined on one line with wide spacing, and the phone segment is left out
            ' when it is empty.
            Dim t As String = String.Join("         ", tNew)
            txtDatosCabecera.Value = t
        End With

    End Sub
    Private Shared Function getTelefonoSucursal(ByVal Sucursal As sucursal) As String
        ' The branch's own phone comes first. Otherwise the entity's first phone is used, with CR
        ' removed and LF turned into a space. Any exception while reading it yields an empty
        ' string, so the header simply omits the phone.
        Dim r As String = If(Sucursal.telefono, "").Trim
        If r.Length = 0 Then
            Try
                If Sucursal.Entidad IsNot Nothing Then
                    r = If(Sucursal.Entidad.v_FirstTelefono, "").Replace(vbCr, "").Replace(vbLf, " ").Trim
                End If
            Catch ex As Exception
                r = ""
            End Try
        End If
        Return r
    End Function
#End Region

End Class
