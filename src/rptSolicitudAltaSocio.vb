' Fills a Telerik report with a membership application form for one member. Member data comes from
' a cliente object, and branch and company data come from the session's current branch. Callers
' construct the report and then call CargarDatos, which first builds the header and then sets each
' named report parameter. Missing member values become dotted placeholders, so the printed form
' leaves a blank to fill in by hand. Option Compare Text makes the phone-number string comparisons
' below case-insensitive.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Imports System.Drawing.Printing
Imports modEntities
Imports modFunciones

Partial Public Class rptSolicitudAltaSocio
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Entry point after construction. The header and the parameters read the same session branch
    ''' but otherwise share no state.
    ''' </summary>
    Public Sub CargarDatos(ByVal Socio As cliente)
        CargarCabecera()
        ProcesarConsulta(Socio)

    End Sub
    Private Sub ProcesarConsulta(ByVal Socio As cliente)

        ' The short placeholder is for compact fields such as legajo, marital status and sex. The
        ' long one is for fields that take a full line.
        Dim sinDato = "..........."
        Dim sinDatoLinea = "...................................."
        Dim rEntidad As cliente = Socio

        'Nombre y Titulo del reporte
        Me.Name = String.Format("Solicitud de Alta Asociado {0}", FuncUtiles.SinCaracteresInvalidos(rEntidad.ApeyNom, """\/:*?<>|"))


        ' IIf evaluates both branches, which is harmless here because both are plain values.
        Me.Report.ReportParameters("LEGAJO_CLIENTE").Value = IIf(Not String.IsNullOrWhiteSpace(rEntidad.legajo), rEntidad.legajo, sinDato)
        Me.Report.ReportParameters("RAZON_SOCIAL_EMPRESA").Value = String.Format("{0}", ClsVariablesSesion.Instancia.Sucursal.v_EmpresaNombre.ToUpper)

        ' Only the town and province come from the branch locality. The day, month and year stay
        ' dotted so they can be written in by hand.
        Me.Report.ReportParameters("LUGAR_FECHA").Value = String.Format("{0}, Prov de {1} ,.......de...........................de 20............", ClsVariablesSesion.Instancia.Sucursal.Localidad.nombre, ClsVariablesSesion.Instancia.Sucursal.Localidad.v_provincia)

        Me.Report.ReportParameters("DIRECCION_SUCURSAL").Value = String.Format("{0}, {1} - {2}", ClsVariablesSesion.Instancia.Sucursal.direccion, ClsVariablesSesion.Instancia.Sucursal.v_NombreLocalidad, ClsVariablesSesion.Instancia.Sucursal.Localidad.v_provincia)

        Dim strApeNom As String
        ' The comma appears only when both parts exist. For example, "Pérez" and "Ana" give
        ' "Pérez, Ana", while "Pérez" with no first name gives "Pérez " with a trailing space.
        ' This field never gets a placeholder.
        If Not String.IsNullOrWhiteSpace(rEntidad.apellido) AndAlso Not String.IsNullOrWhiteSpace(rEntidad.nombre) Then
            strApeNom = String.Format("{0}, {1}", rEntidad.apellido, rEntidad.nombre)
        Else
            strApeNom = String.Format("{0} {1}", rEntidad.apellido, rEntidad.nombre)
        End If

        Me.Report.ReportParameters("APEYNOM_SOCIO").Value = String.Format("{0}", strApeNom)
        ' A document number of zero or less counts as missing and prints the long placeholder.
        Me.Report.ReportParameters("DNI_SOCIO").Value = String.Format("{0}", IIf(rEntidad.nro_documento > 0, rEntidad.nro_documento, sinDatoLinea))

        Me.Report.ReportParameters("DOMICILIO_SOCIO").Value = String.Format("{0}", IIf(Not String.IsNullOrWhiteSpace(rEntidad.domicilio), rEntidad.domicilio, sinDatoLinea))
        Me.Report.ReportParameters("LOCALIDAD_SOCIO").Value = String.Format("{0}", IIf(Not String.IsNullOrWhiteSpace(rEntidad.Localidad.nombre), rEntidad.Localidad.nombre, sinDatoLinea))
        Me.Report.ReportParameters("COD_POSTAL_SOCIO").Value = String.Format("{0}", IIf(Not String.IsNullOrWhiteSpace(rEntidad.Localidad.cp), rEntidad.Localidad.cp, sinDatoLinea))
        Me.Report.ReportParameters("CUIL_SOCIO").Value = String.Format("{0}", IIf(Not String.IsNullOrWhiteSpace(rEntidad.cuil), rEntidad.cuil, sinDatoLinea))

        ' Uses the current culture's short date pattern with no placeholder fallback.
        Me.Report.ReportParameters("FECHA_NACIMIENTO").Value = String.Format("{0:d}", rEntidad.fecha_nacimiento)
        Me.Report.ReportParameters("ESTADO_CIVIL").Value = String.Format("{0}", IIf(Not String.IsNullOrWhiteSpace(rEntidad.estado_civil), rEntidad.estado_civil, sinDato))
        Me.Report.ReportParameters("SEXO").Value = String.Format("{0}", IIf(Not String.IsNullOrWhiteSpace(rEntidad.sexo), rEntidad.sexo, sinDato))

        Dim strTelLaboral = rEntidad.v_telefonos(True)
        ' Only carriage returns are removed; line feeds in the phone list are kept.
        strTelLaboral = strTelLaboral.Replace(String.Format("{0}", vbCr), "")

        If Not String.IsNullOrWhiteSpace(strTelLaboral) Then
            Me.Report.ReportParameters("TELEFONO_LABORAL").Value = String.Format("{0}", strTelLaboral)
        Else
            Me.Report.ReportParameters("TELEFONO_LABORAL").Value = String.Format("{0}", sinDatoLinea)
        End If

        Dim strTelCelular = rEntidad.v_FirstTelefono("CELULAR")
        ' The mobile number is printed only when its text differs from the work phone text, so one
        ' number is not shown twice. If both are empty, the placeholder is printed. An empty
        ' mobile number next to a non-empty work phone prints as empty.
        If strTelCelular <> strTelLaboral Then
            Me.Report.ReportParameters("CELULAR").Value = String.Format("{0}", strTelCelular)
        Else

            Me.Report.ReportParameters("CELULAR").Value = String.Format("{0}", sinDatoLinea)
        End If

        Dim strTelParticular = rEntidad.v_FirstTelefono("PARTICULAR")
        ' The home number is suppressed when it repeats either the work phone or the mobile
        ' number.
        If strTelParticular <> strTelLaboral AndAlso strTelParticular <> strTelCelular Then
            Me.Report.ReportParameters("TELEFONO").Value = String.Format("{0}", strTelParticular)
        Else

            Me.Report.ReportParameters("TELEFONO").Value = String.Format("{0}", sinDatoLinea)
        End If

        ' Social networks, workplace and work address always print as placeholders.
        Me.Report.ReportParameters("REDES").Value = String.Format("{0}", sinDatoLinea)
        Me.Report.ReportParameters("EMAIL").Value = String.Format("{0}", IIf(Not String.IsNullOrWhiteSpace(rEntidad.v_FirstMail), rEntidad.v_FirstMail, sinDatoLinea))
        Me.Report.ReportParameters("LUGAR_TRABAJO").Value = String.Format("{0}", sinDatoLinea)

        ' Takes the first characteristic whose type is CLIENTE.JURISDICCION. Find returns Nothing
        ' when there is no match, which selects the placeholder.
        Dim caracteristicaEnt = rEntidad.lstEntidadCaracteristica.Find(Function(x) x.Caracteristica.tipo = "CLIENTE.JURISDICCION")
        If caracteristicaEnt IsNot Nothing Then
            Me.Report.ReportParameters("JURISDICCION").Value = String.Format("{0}", caracteristicaEnt.vCaracteristica)
        Else
            Me.Report.ReportParameters("JURISDICCION").Value = String.Format("{0}", sinDatoLinea)
        End If


        Me.Report.ReportParameters("DOMICILIO_LABORAL").Value = String.Format("{0}", sinDatoLinea)

        ' The province has no placeholder fallback.
        Me.Report.ReportParameters("PROVINCIA_SOCIO").Value = String.Format("{0}", rEntidad.Localidad.v_provincia)

        rEntidad = Nothing
    End Sub
    Private Sub CargarCabecera()
        ' The logo is decoded from the branch's header image bytes. Its border is removed only
        ' when the configuration flag is set.
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        If cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE Then
            Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        End If
        Dim strCabecera As String

        Dim suc = ClsVariablesSesion.Instancia.Sucursal
        Dim direccion = String.Format("{0}, {1}", suc.direccion, suc.Localidad.vLocalidadProvincia)
        Dim telefono = String.Format("Tel. {0}", suc.telefono)

        Dim matricula_inaes = String.Format("Matricula INAES N° {0}", suc.Empresa.getAdicional("matricula_inaes"))
        Dim cuit = String.Format("CUIT N° {0}", suc.Empresa.cuit)
        ' All four parts are joined on one line, separated by runs of spaces.
        strCabecera = String.Format("{0}         {1}          {2}         {3}", direccion, telefono, matricula_inaes, cuit)

        suc = Nothing
        txtDatosCabecera.Value = strCabecera
    End Sub
End Class
