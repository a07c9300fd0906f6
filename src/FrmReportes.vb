Option Compare Text

Imports Telerik.WinControls.UI
Imports modEntities
Imports System.Threading
Imports Telerik.WinControls.Primitives
Imports Telerik.WinControls
Imports Telerik.WinControls.Data
Imports modEntidad
Imports modEstilos
Imports Newtonsoft.Json
Imports modWebServices
Imports modFunciones

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents pnlAutorizacion As System.Windows.Forms.Panel
    Friend WithEvents lklUsuarios As System.Windows.Forms.LinkLabel
    Friend WithEvents lblAutorizacion As System.Windows.Forms.Label
    Friend WithEvents lklCrearAutorizacion As System.Windows.Forms.LinkLabel
    Friend WithEvents lblTitAutorizacion As System.Windows.Forms.Label
    Friend WithEvents ttp As ToolTip

    ''' <summary>
    ''' The three names without their own type share the trailing Integer and start at 0. X and Y
    ''' are declared As Object, so the 10 and 20 are stored boxed.
    ''' </summary>
    Protected X As Object = 10, Y As Object = 20, _cantFechas, _cantFechahora, id_reg As Integer

    ''' <summary>
    ''' Instance field initializers run once, before the constructor body, so each form keeps the
    ''' setting it was opened with. Later changes only apply to forms opened afterwards.
    ''' </summary>
    Private filtrarPorHoraCaja As Boolean = cfg_Configuracion.Param_REPORTES_DE_CAJA_POR_HORA
    ''' <summary>
    ''' Only the value "1" turns cash control on, and any other value leaves it off. Under Option
    ''' Compare Text this comparison ignores case.
    ''' </summary>
    Private usaControlDeCaja As Boolean = parametro.GetValor("USA CONTROL DE CAJA", "0", "Si el sistema utiliza múltiples cajas, lo cual le permite hacer apertura y cierre.", ClsEnumerados.Acceso.SOLO_LECTURA, "VENTA") = "1"

    Private _NombreFuncion As String

    Protected Cls As New ClsMain
    ''' <summary>
    ''' This runs during field initialization, before InitializeComponent. When ClsReportes receives
    ''' Me, none of the designer controls exist yet.
    ''' </summary>
    Protected ClsRep As New ClsReportes(Me)
    Protected cbxProvincias As ComboBox
    Friend WithEvents cbxPais As ComboBox

    Protected Friend cbxUsuarios As ComboBox

    Protected Friend cbxUsuarioAux As RadDropDownList

    Private radCheckedUsuarios As RadCheckedDropDownList
    Protected Friend radCheckedZonas As RadCheckedDropDownList
    Private cbxRadUsuarios As Telerik.WinControls.UI.RadDropDownList
    Private cbxRadProveedores As Telerik.WinControls.UI.RadDropDownList
    Private cbxRemitos As ComboBox
    Private cbxCuentas As ComboBox
    Private cbxTarjetas As ComboBox
    Protected cbxDepositos As ComboBox
    Private cbxGruposDep As ComboBox
    Private cbxTipoFecha As ComboBox
    Protected cbxDepositoPorSucursal As ComboBox
    Protected Friend cbxCajas As ComboBox
    ''' <summary>
    ''' Off by default, so the deposit combo lists only what its own filter allows unless a report
    ''' sets this first.
    ''' </summary>
    Private _incluirTodosDepositosCmb As Boolean = False
    Protected clbMarca As CheckedListBox, lblMarca As Label
    Protected clbSucurales As CheckedListBox
    Protected clbPuntosVenta As CheckedListBox
    Protected producto As producto
    Protected remito As remito
    Protected orden As orden
    Protected orden_pago As orden_pago
    Protected factura As factura
    Protected Cliente As cliente
    Protected nota_contenido As nota_contenido
    Protected transferencia As transferencia
    Protected lblProducto As Label
    Friend WithEvents btnBuscarProd As Button
    Private lblRemito As Label
    Private lblNotaContenido As Label
    Private lblOrdenCompostura As Label
    Private lblComprobanteOrdenCompostura As Label
    Private lblLiquidacion As Label
    Private lblFactura As Label
    Private lblTransferencia As Label
    Private lblSucursal As Label
    Private lblPtoVenta As Label
    Protected Friend lblVendedor, lblCliente, lblZona, lblUsuarios As Label
    Protected Friend lblCaja As Label
    Private lblLogCategoria As Label
    Private txtProceso As TextBox
    Private txtTexto As TextBox
    Private tvLogCategoria As TreeView
    Friend WithEvents btnbuscarOrdenPago As System.Windows.Forms.Button

    Private chkTotalSinPromo As CheckBox

    '#5327: Se agrega un checkbox para sacar el reporte de cheques no cobrados pq el cheque cambió de fecha de cobro.

    ''' <summary>
    ''' Starts as Nothing and is only filled once accounts are chosen, so readers must handle
    ''' Nothing as well as an empty list.
    ''' </summary>
    Private lstCuentasSeleccionadas As List(Of cuenta)
    Private lblSeleccionarCuentas As Label
    Private errorProviderCuentas As New ErrorProvider
    Private lblProveedor As Label
    ' -- variables para uso con dgv y excel
    Protected Friend dgvExportarExcel As New DataGridView
    ''' <summary>
    ''' Export mode starts off. Each form instance gets its own grid for export.
    ''' </summary>
    Protected Friend ExportaExcel As Boolean = False

    Protected Friend frmBarraProgesso As Form
    Private Pro As ProgressBar = New ProgressBar
    Private Trd As Thread
    Private frmBP As Form
    ' --

    Private cbxGenerico As System.Windows.Forms.ComboBox

    Private filLocalidadesBelvitix, filConveniosBelvitix, filVendedoresBelvitix As ListaFiltroBelvitix
    Private lstFiltrosBelvitix As List(Of ListaFiltroBelvitix)
    Private yFiltrosBelvitix As Integer

    Private Const ANCHO_PANEL_FILTROS_BELVITIX As Integer = 320
    Private _siempreVisibleConciliado As Boolean = False  '#TablaAcumulada
    Private _siempreVisibleFactNoPagas As Boolean = False  '#18404
    Private _siempreVisibleReal As Boolean = False  '#18404
    Private _valorDefecto As String = "" '#18404

    ''' <summary>
    ''' Starts True so the first load runs the initialization path.
    ''' </summary>
    Protected inicializar As Boolean = True ' nuevo
    Protected fecha1, fecha2 As Date

    Friend WithEvents cbxDeposito As ComboBox
    Friend WithEvents cbxUsuario As ComboBox

    ''' <summary>
    ''' By the time InitializeComponent runs, every field initializer above has already run, in the
    ''' order declared.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if releasing the components throws.
        Try
            ' When called from the finalizer, disposing is False and the managed components are
            ' left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
