Partial Public Class rptContratoVelreNo

#Region "Estructuras de sopote"
    Private consulta = Nothing
    Dim Cls As ClsParametroOrdenamiento
#End Region

    Public Sub CargarDatos(Prefactura As modEntities.prefactura)
        Dim frm1 As New Windows.Forms.Form
        CargarCabecera()
        ProcesarConsulta(Prefactura:=Prefactura)
    End Sub
    Public Sub CargarDatos(Factura As modEntities.factura)
        Dim frm1 As New Windows.Forms.Form
        CargarCabecera()
        ProcesarConsulta(Factura:=Factura)
    End Sub


#Region "Aqui es donde se procesa y manipula la consulta para luego mosrar los resultados"

    ''' <summary>
    ''' Both parameters are optional, but the pre-invoice is checked first and wins if both are
    ''' given. If both are Nothing, the name and subreports are left as they were.
    ''' </summary>
    Private Sub ProcesarConsulta(Optional ByVal Prefactura As modEntities.prefactura = Nothing,
                                 Optional ByVal Factura As modEntities.factura = Nothing)


        If Prefactura IsNot Nothing Then

            ' The stripped characters are the ones Windows rejects in file names.
            Me.Name = String.Format("CONTRATO DE ADHESION Y O APERTURA DE CREDITO {0}",
                                    modFunciones.FuncUtiles.SinCaracteresInvalidos(Prefactura.Cliente.AyN, """\/:*?<>|"))

            Dim ImpTerminos As New rptSubTerminosContrato
            ImpTerminos.CargarDatos(Prefactura)
            SubReportTerminos.ReportSource = ImpTerminos

            Dim ImpAnexo1 As New rptSubAnexoI
            ImpAnexo1.CargarDatos(Prefactura.Cliente, Prefactura.nplstGarantesContratoCtaCte, Prefactura.Sucursal.Empresa)
            SubReportAnexo1.ReportSource = ImpAnexo1

            Dim ImpGar As New rptSubGarantes
            ImpGar.CargarDatos(Prefactura.Cliente, Prefactura.nplstGarantesContratoCtaCte)
            SubReportGarantes.ReportSource = ImpGar

        ElseIf Factura IsNot Nothing Then

            ' This mirrors the pre-invoice branch, so a change to one branch should be made in the
            ' other.
            Me.Name = String.Format("CONTRATO DE ADHESION Y O APERTURA DE CREDITO {0}",
                                    modFunciones.FuncUtiles.SinCaracteresInvalidos(Factura.Cliente.AyN, """\/:*?<>|"))

            Dim ImpTerminos As New rptSubTerminosContrato
            ImpTerminos.CargarDatos(Factura)
            SubReportTerminos.ReportSource = ImpTerminos

            Dim ImpAnexo1 As New rptSubAnexoI
            ImpAnexo1.CargarDatos(Factura.Cliente, Factura.nplstGarantesContratoCtaCte, Factura.Sucursal.Empresa)
            SubReportAnexo1.ReportSource = ImpAnexo1

            Dim ImpGar As New rptSubGarantes
            ImpGar.CargarDatos(Factura.Cliente, Factura.nplstGarantesContratoCtaCte)
            SubReportGarantes.ReportSource = ImpGar

        End If

    End Sub

#End Region

    Private Sub CargarCabecera()
        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        ' If this setting is off, the designer's default border is kept.
        If modEntities.cfg_Configuracion.Param_LOGO_REPORTES_SIN_BORDE Then
            picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        End If
    End Sub

End Class
