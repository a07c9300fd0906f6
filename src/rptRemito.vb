''' <summary>Remitos Emitidos: one delivery note, its header from the report parameters that the caller sets, its lines (the report's data source) in the detail.</summary>
Public Class rptRemito
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' InitializeComponent creates and names these. The page header holds the first five text boxes
    ''' and the footer the last two.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtRazonSocial As Telerik.Reporting.TextBox
    Friend WithEvents txtRemito As Telerik.Reporting.TextBox
    Friend WithEvents txtOrigen As Telerik.Reporting.TextBox
    Friend WithEvents txtDestino As Telerik.Reporting.TextBox
    Friend WithEvents txtTransporte As Telerik.Reporting.TextBox
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox

    ''' <summary>
    ''' After construction the nine report parameters exist but hold no values. The caller sets them
    ''' and then calls ajustes, which copies them into the text boxes.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.txtRazonSocial = New Telerik.Reporting.TextBox With {.Name = "txtRazonSocial"}
        Me.txtRemito = New Telerik.Reporting.TextBox With {.Name = "txtRemito"}
        Me.txtOrigen = New Telerik.Reporting.TextBox With {.Name = "txtOrigen"}
        Me.txtDestino = New Telerik.Reporting.TextBox With {.Name = "txtDestino"}
        Me.txtTransporte = New Telerik.Reporting.TextBox With {.Name = "txtTransporte"}
        Me.txtTotal = New Telerik.Reporting.TextBox With {.Name = "txtTotal"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtRazonSocial, Me.txtRemito, Me.txtOrigen, Me.txtDestino, Me.txtTransporte})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotal, Me.txtImpresion})
        For Each Nombre In {"razonsocial", "num_remito", "fechahora", "entidad_AyN", "transporte_AyN", "sucursal_Destino", "total", "impresion", "origen"}
            Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter With {.Name = Nombre})
        Next
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptRemito"
    End Sub

    ''' <summary>Shows the parameters that the caller set in the header and footer.</summary>
    Public Sub ajustes()
        ' Each lookup must use a name registered in InitializeComponent, so renaming a parameter
        ' there means renaming it here too.
        txtRazonSocial.Value = ReportParameters("razonsocial").Value
        ' With num_remito 15 the text reads "Remito N° 15", then two spaces and "Fecha: " followed
        ' by fechahora's value.
        txtRemito.Value = "Remito N° " & ReportParameters("num_remito").Value & "  Fecha: " & ReportParameters("fechahora").Value
        txtOrigen.Value = "Origen: " & ReportParameters("origen").Value
        txtDestino.Value = "Destino: " & ReportParameters("sucursal_Destino").Value
        txtTransporte.Value = "Transporte: " & ReportParameters("transporte_AyN").Value
        txtTotal.Value = "Total de líneas: " & ReportParameters("total").Value
        txtImpresion.Value = "Impresión: " & ReportParameters("impresion").Value
    End Sub

End Class
