Imports modFunciones
Partial Public Class rptFacturaElectronicaConTalonRetiro
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Each control field is declared Friend, so other code in the same assembly can read or set it
    ''' directly. It is also declared WithEvents, so a Handles clause in this partial class can bind
    ''' to its events, and assigning a new control to the field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents txtVencimiento As Telerik.Reporting.TextBox
    Friend WithEvents txtDireccion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents lblVendedor As Telerik.Reporting.TextBox
    Friend WithEvents txtNombreVendedor As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This field is a Crosstab rather than a TextBox, so it lays out rows and columns of data
    ''' instead of showing a single value.
    ''' </summary>
    Friend WithEvents crtLineasNueva As Telerik.Reporting.Crosstab
    Friend WithEvents txtSubtotIvaNueva As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitBonifFac As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents txtSubtotIvaFacANueva As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitDescripcionFacANueva As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcionFacANueva As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Like every field here, this one starts as Nothing, so reading or setting its Value before an
    ''' instance is assigned throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents txtLeyendaArca As Telerik.Reporting.TextBox
    Friend WithEvents txtLeyendaFacAMonotributo As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The stub has its own controls for the voucher number, client name, date and ID number,
    ''' separate from the ones in the invoice body. A value that should appear on both the invoice
    ''' and the stub has to be set in both places.
    ''' </summary>
    Friend WithEvents pnlTalonRetiro As Telerik.Reporting.Panel
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents txtNroComprobante As Telerik.Reporting.TextBox
    Friend WithEvents txtClienteTalon As Telerik.Reporting.TextBox
    Friend WithEvents txtNombreClienteTalon As Telerik.Reporting.TextBox
    Friend WithEvents lblFechaTalon As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaTalon As Telerik.Reporting.TextBox
    Friend WithEvents lblDniTalon As Telerik.Reporting.TextBox
    Friend WithEvents txtNroDniTalon As Telerik.Reporting.TextBox
    Friend WithEvents txtFirmaTalon As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The order of these declarations has no effect on where a control is printed. Placement comes
    ''' from each control's own location and from the item whose Items collection holds it, so
    ''' moving a declaration does not move anything on the page.
    ''' </summary>
    Friend WithEvents txtPieFactura As Telerik.Reporting.TextBox

End Class
