Imports modEntidad
Imports modEntities
Imports modFunciones
Imports modRecursos



Partial Public Class RptLibroIVAVentaCross
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Declared WithEvents so handler methods can bind to these controls' events through Handles
    ''' clauses. Assigning a new instance to one of these fields moves those bindings to the new
    ''' instance.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' A ReportFooterSection is rendered once, after the last detail row, so anything placed in it
    ''' appears only at the end of the report.
    ''' </summary>
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    ''' <summary>
    ''' Typed as a PictureBox, so this control takes an image value rather than text like the
    ''' TextBox fields around it.
    ''' </summary>
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' A PageHeaderSection repeats at the top of every rendered page, unlike the report footer,
    ''' which appears only once.
    ''' </summary>
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents txtRazonSocial As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A Crosstab groups its data into row and column groups and aggregates values where they meet,
    ''' so how many cells it renders depends on the data rather than on a fixed layout.
    ''' </summary>
    Friend WithEvents Crosstab2 As Telerik.Reporting.Crosstab
    ''' <summary>
    ''' The numbered TextBox fields carry no descriptive names, so their role follows only from
    ''' where they sit and what they are bound to in the report layout.
    ''' </summary>
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalNeto As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A SubReport renders a separate report inside this one at its position, so its content comes
    ''' from that report's own definition and data.
    ''' </summary>
    Friend WithEvents srpPie As Telerik.Reporting.SubReport
    Friend WithEvents txtHoja As Telerik.Reporting.TextBox
    Friend WithEvents txtNroHoja As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalNoGravado As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalExento As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A PageFooterSection repeats at the bottom of every page, in contrast to
    ''' ReportFooterSection1, which prints only once.
    ''' </summary>
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtPaginadoPie As Telerik.Reporting.TextBox

End Class
