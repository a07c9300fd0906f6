' Loads one factura into the report: the factura becomes the data source, the header shows either
' the client's linked seller or the branch's brand, company and address, and the lines, total and
' payment detail come from the same factura.
Imports modEntities

Public Class rptFacturaPruebaComanda
    Dim facturaTipo As Char = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Rounds to two decimals with banker's rounding, so a midpoint goes to the even digit: 2.345
    ''' gives 2.34 and 2.355 gives 2.36.
    ''' </summary>
    Private Function Redondear(Valor As Decimal) As Decimal
        Return Math.Round(Valor, 2, MidpointRounding.ToEven)
    End Function
    Sub CargarDatos(ByVal Factura As factura)

        Dim g_sucursal As sucursal = Factura.Pto_vta.Sucursal
        DataSource = Factura
        ' Rnd() makes the name differ on each call, and the Replace turns any decimal comma in it
        ' into a dot.
        Me.Name = String.Format("{0}{1} {2} {3}", Factura.tipo, Factura.nro_factura, Factura.Entidad.ApeyNom, Rnd()).Replace(",", ".")

        ' When the client has any seller link, the first linked user's name replaces the company
        ' data in the header.
        If (Factura.Cliente.lst_ClienteUsuarioSucursal.Any) Then
            txtNombreEmpresa.Value = "Vendedor"
            txtDireccEmpresa.Value = CType(Factura.Cliente.lst_ClienteUsuarioSucursal.First.Usuario, entidad).ApeyNom
            txtTelefonoEmpresa.Value = ""
        Else
            Dim marca As String = ""
            ' A blank or whitespace branch brand falls back to the company's brand.
            If Not String.IsNullOrWhiteSpace(g_sucursal.marca) Then
                marca = g_sucursal.marca
            Else
                marca = g_sucursal.Empresa.marca
            End If
            txtNombEmpresa.Value = marca
            txtNombreEmpresa.Value = g_sucursal.Empresa.razonsocial

            txtDireccEmpresa.Value = g_sucursal.direccion + " - " + g_sucursal.Localidad.nombre
            txtTelefonoEmpresa.Value = g_sucursal.telefono
        End If

        txtNroPV.Value = Factura.nro_factura
        txtFechaFactura.Value = Format(Factura.fecha, "dd/MM/yyyy")

        ' The type letter is always "X"; Factura.tipo only feeds the report name.
        txtFacTipo.Value = "X"

        txtCliApeYNom.Value = Factura.vEntidadApeYNom
        txtDireccCliente.Value = Factura.Entidad.domicilio
        txtCliCuit.Value = Factura.Entidad.cuitOdni
        ctbLineas.DataSource = Factura.getSourceLineas

        ' The total is the sum of each line's v_Subtotal, shown as currency with two decimals;
        ' with no lines it is 0.
        txtTotalFactura.Value = String.Format("{0:C2}", Factura.lst_FacturaLinea.Sum(Function(x) x.v_Subtotal))

        txtTipoPago.Value = Factura.vDetalleFormaPago

    End Sub

End Class
