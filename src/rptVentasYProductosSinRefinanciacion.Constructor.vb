Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Partial Public Class rptVentasYProductosSinRefinanciacion
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Field initializers run before the constructor body, so every list already exists and is
    ''' empty when InitializeComponent runs. Each report instance gets its own lists, so nothing
    ''' carries over between runs.
    ''' </summary>
    Private lista As New List(Of oVentas)
    Private listaPago As New List(Of pago)
    Private lstF As New List(Of factura)
    Private lstEnti As New List(Of entidad)
    ''' <summary>
    ''' This is a separate instance from listaPago even though both hold pago items. Filling one
    ''' leaves the other empty.
    ''' </summary>
    Private lstPagos As New List(Of pago)
    Private lstFacturaLineas As New List(Of factura_linea)
    Private lstProductoStk As New List(Of producto_stk)
    ''' <summary>
    ''' Items are typed as Object, so code that reads them must cast each element before using its
    ''' members.
    ''' </summary>
    Private lstVendedoresResguardo As New List(Of Object)

    ''' <summary>
    ''' The lists are usable as soon as construction ends, even before any data has been loaded into
    ''' them.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
