' Fills a shipping-label report for a tramite: the session constructor stores the shared session
' instance, which CargarDatos then reads for the branch logo and date, while the tramite supplies
' the sender brand, recipient, phone, number and insurer.
Imports modEntities, modFunciones

Partial Public Class rptRotuloEnvioMercaderia
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Overwrites the shared session instance, affecting every later reader of it.
    ''' </summary>
    Public Sub New(ByVal ClsVarSes As ClsVariablesSesion)
        InitializeComponent()

        'asigna la instancia existente a la variable sesion
        ClsVariablesSesion.Instancia = ClsVarSes
    End Sub

    Public Sub CargarDatos(ByVal Tramite As tramite, ByVal observacion As String)

        'Propiedades de la página
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4

        'Cuerpo del reporte
        Me.txtFecha.Value = CStr(ClsVariablesSesion.Instancia.FechaHora)
        Me.txtTitulo.Value = "ENVIO DE MERCADERIA"
        Me.txtEnvioDe.Value = String.Format("Envio de: {0}", Tramite.Sucursal.Empresa.marca)
        Me.txtEnvioPara.Value = String.Format("Para: {0}", Tramite.ClienteBeneficiario.ApeyNom)
        ' Cast to entidad to reach its default telephone.
        Me.txtTelefono.Value = String.Format("Teléfono: {0}", CType(Tramite.ClienteBeneficiario, entidad).v_FirstTelefonoPredeterminado)
        Me.txtSiniestro.Value = String.Format("Siniestro Nr.: {0}", Tramite.numero)
        Me.txtSeguro.Value = String.Format("{0}", Tramite.Cliente.ApeyNom)
        Me.txtObservacion.Value = String.Format("{0}", observacion)

    End Sub

End Class
