' Declares the sections, text boxes, picture box and crosstab of a Telerik sales report of
' products and jobs, and picks at run time which routine loads its data. CargarDatos reads a
' stored setting and hands the same date range and optional filters to one of three loaders, so
' callers need not know which is active. MostrarTotalSinPromo switches one column on or off by
' reading and writing its text box's visibility directly. Option Compare Text makes string
' comparisons in this file case-insensitive.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities

Partial Public Class rptProductoServiciosTrabajos
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents txtPropiedades As Telerik.Reporting.TextBox
    Friend WithEvents ctbProductoVenta As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox

    Private lstPS As New List(Of producto_stk)
    Private clsPP As New ClsPropiedadProducto
    Private mostrarProp As Boolean = False
    Private _filtrosEnCodigo As Boolean = False

    ''' <summary>Shows the column of the amount before the invoice's promotions.</summary>
    Public Property MostrarTotalSinPromo As Boolean
        Get
            ' No backing field: the property's value is the control's own Visible state, so it
            ' cannot drift from what the report shows.
            Return TextBox13.Visible
        End Get
        Set(value As Boolean)
            ' TextBox13 must already exist when this runs, so set the property only after the
            ' constructor has finished.
            TextBox13.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' The control fields above are used by MostrarTotalSinPromo, so construct the report before
    ''' using that property.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Every filter is optional and is passed on unchanged to the chosen loader, so Nothing or
    ''' False here means the same to all three routines.
    ''' </summary>
    Public Sub CargarDatos(desde As Date,
                           hasta As Date,
                           Optional sucursal As sucursal = Nothing,
                           Optional conciliados As Boolean? = Nothing,
                           Optional Vendedor As usuario = Nothing,
                           Optional filtrarPorHora As Boolean = False,
                           Optional lstRubros As List(Of rubro) = Nothing)

        '   Selector de implementación:
        ' = ""  o "0"  → cálculo original
        ' = "1"        → cálculo optimizado (único, más rápido)
        ' = "2"        → calcula con ambos, compara el resultado y avisa si varía (verificar)
        Dim modoCalculo As String = parametro.GetValor("REPORTE VENTAS PRODUCTOS TRABAJOS OPTIMIZADO",
                                                       "0",
                                                       "Reporte de Ventas Productos y Trabajos. " &
                                                       "0=Cálculo original. " &
                                                       "1=Cálculo optimizado (mismo resultado, más rápido). " &
                                                       "2=Calcula de las dos formas, compara y avisa si hay diferencias " &
                                                       "(tarda la suma de ambos, usar solo para verificar).").Trim()

        ' The setting is trimmed before matching, so " 1 " still selects mode 1. Anything other
        ' than "1" or "2" falls to Case Else, including empty, "0" or an unknown value such as
        ' "3", so an unexpected setting still uses the original calculation.
        Select Case modoCalculo
            Case "1"
                ' The loader takes the same seven filter arguments as the other routines, plus two
                ' extra flags that are both passed as True here.
                CargarDatosOptimizado(desde, hasta, sucursal, conciliados, Vendedor, filtrarPorHora, lstRubros, True, True)
            Case "2"
                ' The comparison runs both calculations, so it takes about as long as the two of
                ' them together.
                CompararCargas(desde, hasta, sucursal, conciliados, Vendedor, filtrarPorHora, lstRubros)
            Case Else
                CargarDatosOriginal(desde, hasta, sucursal, conciliados, Vendedor, filtrarPorHora, lstRubros)
        End Select

    End Sub

End Class
