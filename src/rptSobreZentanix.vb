' Fills a Telerik report with a client's name and address and the session branch's logo, address,
' phone and email. CargarDatos sets these text boxes, while the note is read from the "nota"
' parameter during item data binding.
Imports modEntities
Imports modFunciones

Partial Public Class rptSobreZentanix

    Public Sub New()
        InitializeComponent()
    End Sub

    Sub CargarDatos(Cli As cliente)
        txtCliente.Value = Cli.AyN
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        ' Street, province and locality are each put in proper case and joined with single spaces.
        txtDomicilio.Value = StrConv(ClsVariablesSesion.Instancia.Sucursal.direccion, VbStrConv.ProperCase) + " " + StrConv(ClsVariablesSesion.Instancia.Sucursal.Localidad.Provincia.nombre, VbStrConv.ProperCase) + " " + StrConv(ClsVariablesSesion.Instancia.Sucursal.Localidad.nombre, VbStrConv.ProperCase)
        txtTelefono.Value = ClsVariablesSesion.Instancia.Sucursal.telefono
        txtEmail.Value = ClsVariablesSesion.Instancia.Sucursal.Entidad.v_emails
        ' Unlike the branch address, the client's parts keep their casing and are joined with " -
        ' ".
        txtDomCliente.Value = Cli.domicilio + " - " + Cli.Localidad.Provincia.nombre + " - " + Cli.Localidad.nombre
    End Sub

    Private Sub rptSobreZentanix_ItemDataBinding(sender As Object, e As EventArgs) Handles MyBase.ItemDataBinding
        txtNota.Value = CStr(DirectCast(sender, Telerik.Reporting.Processing.Report).Parameters("nota").Value)
    End Sub

End Class
