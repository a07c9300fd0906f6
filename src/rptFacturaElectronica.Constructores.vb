' Declares part of a Telerik invoice report: the designer-managed text boxes, panel and crosstab,
' a few private state fields, the constructor and a one-argument data-loading entry point. A
' caller builds the report with New, then hands a factura entity to CargarDatos. That call
' forwards the entity, with two fixed Boolean flags, to the three-argument overload.
Option Strict Off
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modFunciones
Imports modEstilos
Imports modEntidad
Imports modRecursos
Imports modEntities
Imports modPermisos
Imports modReportes.FormatosReportes

Partial Public Class rptFacturaElectronica
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class subscribe to these controls' events.
    ''' </summary>
    Friend WithEvents txtTitVencimiento As Telerik.Reporting.TextBox
    Friend WithEvents txtVencimiento As Telerik.Reporting.TextBox
    Friend WithEvents txtDireccion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents txtLeyendaClienteCtaCte As Telerik.Reporting.TextBox
    Friend WithEvents pnlLeyendaCtaCte As Telerik.Reporting.Panel
    Friend WithEvents lblVendedor As Telerik.Reporting.TextBox
    Friend WithEvents txtNombreVendedor As Telerik.Reporting.TextBox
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
    Friend WithEvents txtLeyendaArca As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents txtEsCopia As Telerik.Reporting.TextBox
    Friend WithEvents txtLeyendaFacAMonotributo As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Starts as the null character Chr(0), which differs from any printable type letter.
    ''' </summary>
    Private FacturaTipo As Char = Chr(0)
    Private nombreParCopias As String = "parCopias"
    ''' <summary>
    ''' Created along with each report instance, so it starts empty rather than Nothing.
    ''' </summary>
    Private lstCopias As New List(Of FuncUtiles.datoCadena)

    ''' <summary>
    ''' InitializeComponent must run before any other setup so the declared controls exist when
    ''' later code touches them.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Shortcut for the three-argument overload that always passes True and False as its second and
    ''' third arguments.
    ''' </summary>
    Public Sub CargarDatos(Factura As modEntities.factura)
        CargarDatos(Factura, True, False)
    End Sub

#Region "Formatos"

#End Region

End Class
