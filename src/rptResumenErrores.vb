' Builds a stock-control error summary report: a page header with the branch logo, a fixed title
' and the date range, a crosstab in the detail section, and a footer with the print time. The
' session constructor stores the shared ClsVariablesSesion.Instancia, which CargarDatos then reads
' for the logo, the print timestamp and the connection. CargarDatos must be called before
' rendering, because it is what fills the crosstab's DataSource.
Imports modEntities

Partial Public Class rptResumenErrores
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Sub New(clsVarSes As ClsVariablesSesion)
        'Eso es para pasar el constructor vacio que ya se usa en muchos reportes
        InitializeComponent()
        ' Replaces the shared instance, so every later reader of ClsVariablesSesion.Instancia sees
        ' this session, not only this report.
        ClsVariablesSesion.Instancia = clsVarSes
    End Sub

    Public Sub CargarDatos(desde As Date, hasta As Date)

        ' The logo comes from the session branch's header image bytes, converted to an image.
        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbCrLf

        Dim _dtImp As DateTime = ClsVariablesSesion.Instancia.FechaHora

        ' The print time comes from the session's FechaHora rather than the machine clock.
        txtImpresion.Value = "Impresión: " & _dtImp.ToShortDateString & " " & _dtImp.ToShortTimeString

        Dim lsDepositos As List(Of control_deposito)
        Dim lsDepositosDiferencias As List(Of control_deposito_diferencia)
        ' Both lists are read with the same range and the same trailing arguments, so the join
        ' below pairs records from one consistent query window.
        lsDepositos = control_deposito.FillListByFecha(ClsVariablesSesion.Instancia.getConn, desde, hasta, 0, 0)
        lsDepositosDiferencias = control_deposito_diferencia.FillListDiferenciaByFecha(ClsVariablesSesion.Instancia.getConn, desde, hasta, 0, 0)


        ' Inner join, so deposits without difference records are left out. A deposit with three
        ' differences gives three rows that repeat its fields, each with its own error_stock_id,
        ' which the crosstab groups.
        Crosstab1.DataSource = (From a In lsDepositos Join b In lsDepositosDiferencias On a.id Equals b.control_deposito_id
                                Select c_id = a.id, c_fecha = a.fecha, c_confir = a.confirmado, c_grupo = a.grupo_dep_id, c_nombre_grupo = a.Grupo_dep_deposito.Grupo_dep.descripcion, c_orden = a.v_deposito_orden, b_error = b.error_stock_id).ToList


    End Sub
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.TextBox1 = New Telerik.Reporting.TextBox With {.Name = "TextBox1", .Value = "Resumen de Errores de Control de Stock"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.Crosstab1 = New Telerik.Reporting.Crosstab With {.Name = "Crosstab1"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.TextBox1, Me.txtFechas})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Crosstab1})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresion})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptResumenErrores"
    End Sub

End Class
