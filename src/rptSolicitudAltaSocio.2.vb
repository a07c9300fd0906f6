' Fills a printable member admission request form from a client record and from the current
' session's branch. CargarDatos is the entry point after construction: it first builds the header
' (logo and a single line of branch details), then sets every report parameter from the client.
' Missing client values become dotted blanks so the printed form can be completed by hand. Option
' Compare Text makes the string comparisons here case-insensitive, including the phone
' comparisons.
Option Compare Text

Imports modEntities
Imports modFunciones

Partial Public Class rptSolicitudAltaSocio
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The header is loaded before the client data. Both steps read
    ''' ClsVariablesSesion.Instancia.Sucursal, so a branch must already be set in the session.
    ''' </summary>
    Public Sub CargarDatos(Socio As cliente)
        CargarCabecera()
        ProcesarConsulta(Socio)
    End Sub

    Private Sub ProcesarConsulta(Socio As cliente)
        ' The short blank is used for compact fields (file number, marital status, sex). The long
        ' blank is used for free-text fields.
        Const valorVacio = "...........", valorVacioLargo = "...................................."
        Dim cliente = Socio
        ' Removes the quote, backslash, slash, colon, asterisk, question mark, angle brackets and
        ' pipe from the name. These are the characters Windows forbids in file names.
        Me.Name = String.Format("Solicitud de Alta Asociado {0}", FuncUtiles.SinCaracteresInvalidos(cliente.ApeyNom, """\/:*?<>|"))
        Report.ReportParameters("LEGAJO_CLIENTE").Value = IIf(Not String.IsNullOrWhiteSpace(cliente.legajo), cliente.legajo, valorVacio)
        Report.ReportParameters("RAZON_SOCIAL_EMPRESA").Value = String.Format("{0}", ClsVariablesSesion.Instancia.Sucursal.v_EmpresaNombre.ToUpper)
        Report.ReportParameters("LUGAR_FECHA").Value = String.Format("{0}, Prov de {1} ,.......de...........................de 20............", ClsVariablesSesion.Instancia.Sucursal.Localidad.nombre, ClsVariablesSesion.Instancia.Sucursal.Localidad.v_provincia)
        Report.ReportParameters("DIRECCION_SUCURSAL").Value = String.Format("{0}, {1} - {2}", ClsVariablesSesion.Instancia.Sucursal.direccion, ClsVariablesSesion.Instancia.Sucursal.v_NombreLocalidad, ClsVariablesSesion.Instancia.Sucursal.Localidad.v_provincia)
        Dim ApeyNom As String
        ' A comma is used only when both parts exist. For example, apellido "Perez" and nombre
        ' "Ana" give "Perez, Ana". With nombre empty the result is "Perez " with a trailing space.
        If Not String.IsNullOrWhiteSpace(cliente.apellido) AndAlso Not String.IsNullOrWhiteSpace(cliente.nombre) Then
            ApeyNom = String.Format("{0}, {1}", cliente.apellido, cliente.nombre)
        Else
            ApeyNom = String.Format("{0} {1}", cliente.apellido, cliente.nombre)
        End If
        Report.ReportParameters("APEYNOM_SOCIO").Value = String.Format("{0}", ApeyNom)
        ' A document number of zero or less counts as missing and prints the long blank.
        Report.ReportParameters("DNI_SOCIO").Value = String.Format("{0}", IIf(cliente.nro_documento > 0, cliente.nro_documento, valorVacioLargo))
        Report.ReportParameters("DOMICILIO_SOCIO").Value = String.Format("{0}", IIf(Not String.IsNullOrWhiteSpace(cliente.domicilio), cliente.domicilio, valorVacioLargo))
        Report.ReportParameters("LOCALIDAD_SOCIO").Value = String.Format("{0}", IIf(Not String.IsNullOrWhiteSpace(cliente.Localidad.nombre), cliente.Localidad.nombre, valorVacioLargo))
        Report.ReportParameters("COD_POSTAL_SOCIO").Value = String.Format("{0}", IIf(Not String.IsNullOrWhiteSpace(cliente.Localidad.cp), cliente.Localidad.cp, valorVacioLargo))
        Report.ReportParameters("CUIL_SOCIO").Value = String.Format("{0}", IIf(Not String.IsNullOrWhiteSpace(cliente.cuil), cliente.cuil, valorVacioLargo))
        ' Uses the current culture's short date pattern. No blank is substituted here.
        Report.ReportParameters("FECHA_NACIMIENTO").Value = String.Format("{0:d}", cliente.fecha_nacimiento)
        Report.ReportParameters("ESTADO_CIVIL").Value = String.Format("{0}", IIf(Not String.IsNullOrWhiteSpace(cliente.estado_civil), cliente.estado_civil, valorVacio))
        Report.ReportParameters("SEXO").Value = String.Format("{0}", IIf(Not String.IsNullOrWhiteSpace(cliente.sexo), cliente.sexo, valorVacio))
        Dim _Telefono = cliente.v_telefonos(True)
        ' Only carriage returns are stripped, so any line feeds stay in the text.
        _Telefono = _Telefono.Replace((String.Format("{0}", vbCr)), "")
        If Not String.IsNullOrWhiteSpace(_Telefono) Then
            Report.ReportParameters("TELEFONO_LABORAL").Value = String.Format("{0}", _Telefono)
        Else
            Report.ReportParameters("TELEFONO_LABORAL").Value = String.Format("{0}", valorVacioLargo)
        End If
        Dim _Celular = cliente.v_FirstTelefono("CELULAR")
        ' Suppresses the cell number when it matches the work-phone text, so the same number is
        ' not printed twice.
        If _Celular <> _Telefono Then
            Report.ReportParameters("CELULAR").Value = String.Format("{0}", _Celular)
        Else
            Report.ReportParameters("CELULAR").Value = String.Format("{0}", valorVacioLargo)
        End If
        Dim _Telefono_Mobile = cliente.v_FirstTelefono("PARTICULAR")
        ' The private number is shown only if it differs from both numbers already printed.
        If _Telefono_Mobile <> _Telefono AndAlso
            _Telefono_Mobile <> _Celular Then
            Report.ReportParameters("TELEFONO").Value = String.Format("{0}", _Telefono_Mobile)
        Else
            Report.ReportParameters("TELEFONO").Value = String.Format("{0}", valorVacioLargo)
        End If
        ' Social networks, workplace and work address are always left blank for handwriting.
        Report.ReportParameters("REDES").Value = String.Format("{0}", valorVacioLargo)
        Report.ReportParameters("EMAIL").Value = String.Format("{0}", IIf(Not String.IsNullOrWhiteSpace(cliente.v_FirstMail), cliente.v_FirstMail, valorVacioLargo))
        Report.ReportParameters("LUGAR_TRABAJO").Value = String.Format("{0}", valorVacioLargo)
        ' Find returns the first characteristic of this type, or Nothing when the client has none.
        Dim _Jurisdiccion = cliente.lstEntidadCaracteristica.Find(Function(x) x.Caracteristica.tipo = "CLIENTE.JURISDICCION")
        If _Jurisdiccion IsNot Nothing Then
            Report.ReportParameters("JURISDICCION").Value = (String.Format("{0}", _Jurisdiccion.vCaracteristica))
        Else
            Report.ReportParameters("JURISDICCION").Value = (String.Format("{0}", valorVacioLargo))
        End If
        Report.ReportParameters("DOMICILIO_LABORAL").Value = String.Format("{0}", valorVacioLargo)
        ' The province is printed as is, with no blank substituted.
        Report.ReportParameters("PROVINCIA_SOCIO").Value = String.Format("{0}", cliente.Localidad.v_provincia)
        cliente = Nothing
    End Sub

    Private Sub CargarCabecera()
        'Imagen Logo Empresa
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        ' A configuration flag removes the logo's default border.
        If cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE Then
            picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        End If
        'Datos de cabecera
        Dim DatosCab As String
        With ClsVariablesSesion.Instancia.Sucursal
            Dim _Direccion = String.Format("{0}, {1}", .direccion, .Localidad.vLocalidadProvincia)
            Dim _Telefono = String.Format("Tel. {0}", .telefono)
            Dim _Matricula = String.Format("Matricula INAES N° {0}", .Empresa.getAdicional("matricula_inaes"))
            Dim _Cuit = String.Format("CUIT N° {0}", .Empresa.cuit)
            ' The four parts are joined with fixed runs of spaces on one line, not with line
            ' breaks.
            DatosCab = String.Format("{0}         {1}          {2}         {3}", _Direccion, _Telefono, _Matricula, _Cuit)
        End With
        txtDatosCabecera.Value = DatosCab
    End Sub

End Class
