Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rptPickeo
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' These Friend WithEvents fields are visible across the assembly, and any Handles clause in
    ''' another part of this partial class must be renamed along with the field it names.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' These TextBox fields are never assigned here, so each holds Nothing until some other code
    ''' creates and assigns the item; touching one before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A Telerik Group splits the report data into groups, and its header and footer sections are
    ''' rendered once for each group instance rather than once per row or once per report.
    ''' </summary>
    Friend WithEvents Group1 As Telerik.Reporting.Group
    ''' <summary>
    ''' Because the field is WithEvents, any handler attached through a Handles clause moves to the
    ''' new object when the field is reassigned, and the old object's events stop reaching it.
    ''' </summary>
    Friend WithEvents GroupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents GroupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Shape items only draw lines or figures and are not bound to data, so these two fields carry
    ''' no values of their own.
    ''' </summary>
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaPickeo As Telerik.Reporting.TextBox
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A ReportFooterSection is printed once, after all detail and group sections, so items placed
    ''' in it appear only on the last page of output.
    ''' </summary>
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txtNroPickeo As Telerik.Reporting.TextBox
    Friend WithEvents txtCantItems As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A Crosstab is a separate data item with its own data source and its own row and column
    ''' groups, so its cells can aggregate data independently of the report's detail section.
    ''' </summary>
    Friend WithEvents ctbOrdenPickeoLinea As Telerik.Reporting.Crosstab
    Friend WithEvents txtCheckRubro As Telerik.Reporting.TextBox
    Friend WithEvents txtCheckDetalle As Telerik.Reporting.TextBox
    Friend WithEvents txtEncabezadoCheck As Telerik.Reporting.TextBox
    Friend WithEvents txtEncabezadoDesc As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents txtTituloRubro As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcion As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This is a second Crosstab, separate from the one declared above, so changes to the layout or
    ''' data binding of one do not reach the other.
    ''' </summary>
    Friend WithEvents ctbVentasVendedorRubro As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' These TextBox fields share one type with the crosstab-related TextBox fields, so the
    ''' declaration alone does not show which section or crosstab cell each one sits in.
    ''' </summary>
    Friend WithEvents txtCantidad As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Despite its txt prefix this is a Telerik Barcode item, not a TextBox, so TextBox members
    ''' such as Format are not available on it.
    ''' </summary>
    Friend WithEvents txtCodBarPickeo As Telerik.Reporting.Barcode
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaReparto As Telerik.Reporting.TextBox
    Friend WithEvents txtCantArt As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents txtDetalleLote As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This is the last field declared, and like the others it is Friend, so code anywhere in the
    ''' assembly can read it or replace it.
    ''' </summary>
    Friend WithEvents txtLote As Telerik.Reporting.TextBox

End Class
