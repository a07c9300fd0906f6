Partial Class rptPrecioProductos
    Inherits Telerik.Reporting.Report

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents tbxTituloMayorista As Telerik.Reporting.TextBox
    Friend WithEvents tbxMayorista As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents ctbPropriedades As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents tbxTituloMayoristaPropiedad As Telerik.Reporting.TextBox
    Friend WithEvents tbxMayoristaPropiedad As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents txtCantidadBulto As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtFecha As Telerik.Reporting.TextBox
    Friend WithEvents txtReporte As Telerik.Reporting.TextBox
    Friend WithEvents txtBuscar As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents txtVend As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents txtAbajoDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents txtRubro As Telerik.Reporting.TextBox
    Friend WithEvents txtProducto As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents txtPu As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents txtSubTotal As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents txtRazonSocial As Telerik.Reporting.TextBox
    Friend WithEvents txtDireccion As Telerik.Reporting.TextBox
    Friend WithEvents txtTelefono As Telerik.Reporting.TextBox
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.txtReporte = New Telerik.Reporting.TextBox With {.Name = "txtReporte", .Value = "Precio de Productos"}
        Me.txtBuscar = New Telerik.Reporting.TextBox With {.Name = "txtBuscar", .Value = "Nota de Pedido"}
        Me.txtRazonSocial = New Telerik.Reporting.TextBox With {.Name = "txtRazonSocial"}
        Me.txtDireccion = New Telerik.Reporting.TextBox With {.Name = "txtDireccion"}
        Me.txtTelefono = New Telerik.Reporting.TextBox With {.Name = "txtTelefono"}
        Me.txtFecha = New Telerik.Reporting.TextBox With {.Name = "txtFecha"}
        Me.txtRubro = New Telerik.Reporting.TextBox With {.Name = "txtRubro", .Width = Telerik.Reporting.Drawing.Unit.Cm(8R)}
        Me.txtProducto = New Telerik.Reporting.TextBox With {.Name = "txtProducto", .Width = Telerik.Reporting.Drawing.Unit.Cm(8R)}
        Me.txtDescripcion = New Telerik.Reporting.TextBox With {.Name = "txtDescripcion", .Width = Telerik.Reporting.Drawing.Unit.Cm(8R)}
        Me.txtAbajoDescripcion = New Telerik.Reporting.TextBox With {.Name = "txtAbajoDescripcion", .Width = Telerik.Reporting.Drawing.Unit.Cm(8R)}
        Me.txtVend = New Telerik.Reporting.TextBox With {.Name = "txtVend", .Width = Telerik.Reporting.Drawing.Unit.Cm(2R)}
        Me.txtPu = New Telerik.Reporting.TextBox With {.Name = "txtPu", .Width = Telerik.Reporting.Drawing.Unit.Cm(2R)}
        Me.txtSubTotal = New Telerik.Reporting.TextBox With {.Name = "txtSubTotal", .Width = Telerik.Reporting.Drawing.Unit.Cm(2.5R)}
        Me.Crosstab1 = New Telerik.Reporting.Crosstab With {.Name = "Crosstab1"}
        Me.ctbPropriedades = New Telerik.Reporting.Crosstab With {.Name = "ctbPropriedades"}
        Me.Crosstab1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtRubro, Me.txtProducto, Me.txtDescripcion, Me.txtAbajoDescripcion, Me.txtVend, Me.txtPu, Me.txtSubTotal})
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.txtReporte, Me.txtBuscar, Me.txtRazonSocial, Me.txtDireccion, Me.txtTelefono})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Crosstab1, Me.ctbPropriedades})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFecha})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "Rubro", .Text = "Rubro", .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "Marca", .Text = "Marca", .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "Sector", .Text = "Sector", .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "Deposito", .Text = "Depósito", .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = True, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "ListaDePrecio", .Text = "Lista de Precio", .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = False, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "SortColumn", .Text = "Ordenar por", .Type = Telerik.Reporting.ReportParameterType.String, .MultiValue = False, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "Criterio", .Text = "Criterio", .Type = Telerik.Reporting.ReportParameterType.String, .MultiValue = False, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "OcultarColumna", .Text = "Precio Mayorista", .Type = Telerik.Reporting.ReportParameterType.Boolean, .MultiValue = False, .Visible = False})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "Productos", .Text = "Productos", .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = False, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "NotaPedido", .Text = "Nota de Pedido", .Type = Telerik.Reporting.ReportParameterType.Boolean, .MultiValue = False, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "Propiedades", .Text = "Propiedades", .Type = Telerik.Reporting.ReportParameterType.String, .MultiValue = False, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "CantStock", .Text = "Stock mínimo", .Type = Telerik.Reporting.ReportParameterType.Integer, .MultiValue = False, .Visible = True})
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = "Agrupacion", .Text = "Agrupar por", .Type = Telerik.Reporting.ReportParameterType.String, .MultiValue = False, .Visible = True})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptPrecioProductos"
    End Sub

End Class
