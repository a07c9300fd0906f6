' Lays out a report form whose left split area holds filter controls and an authorization section
' that decides whether ReportViewer1 offers print and export. Controls that land directly in
' SplitContainer1 are moved into spcIzq.Panel1, so filters end up in the left filter area.
' MostrarSeccionAutorizacion shows or collapses the authorization panel from the session user's
' permission and then calls MostrarAutorizacion. MostrarAutorizacion looks up the authorization
' named IMPRIMIR_REPORTE_ plus NombreFuncion and sets the label, link, tooltip and viewer buttons;
' both link handlers call it again when they finish, so the screen follows any change. The nested
' ListaFiltroBelvitix builds a titled, collapsible, searchable CheckedListBox whose checked set
' survives search filtering, and Option Compare Text makes = on strings case-insensitive
' throughout.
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
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Globalization
Imports modPermisos
Imports modPermisos.ClsPermisos
Imports modEstilos.ClsEstilo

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
    ''' X and Y are typed Object and hold the boxed values 10 and 20; only the last three names
    ''' share the trailing As Integer.
    ''' </summary>
    Protected X As Object = 10, Y As Object = 20, _cantFechas, _cantFechahora, id_reg As Integer

    Private filtrarPorHoraCaja As Boolean = cfg_Configuracion.Param_REPORTES_DE_CAJA_POR_HORA
    ''' <summary>
    ''' Evaluated once, when the form is constructed. The default passed is "0", so the flag is True
    ''' only when the stored value compares equal to "1".
    ''' </summary>
    Private usaControlDeCaja As Boolean = parametro.GetValor("USA CONTROL DE CAJA", "0", "Si el sistema utiliza múltiples cajas, lo cual le permite hacer apertura y cierre.", ClsEnumerados.Acceso.SOLO_LECTURA, "VENTA") = "1"

    Private _NombreFuncion As String

    Protected Cls As New ClsMain
    ''' <summary>
    ''' Field initializers run before the body of New, so ClsRep receives this form before
    ''' InitializeComponent has created its designer controls.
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

    'Se agrega un checkbox para sacar el reporte de cheques no cobrados pq el cheque cambió de fecha de cobro.

    Private lstCuentasSeleccionadas As List(Of cuenta)
    Private lblSeleccionarCuentas As Label
    Private errorProviderCuentas As New ErrorProvider
    Private lblProveedor As Label
    ' -- variables para uso con dgv y excel
    Protected Friend dgvExportarExcel As New DataGridView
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
    Private _siempreVisibleFactNoPagas As Boolean = False
    Private _siempreVisibleReal As Boolean = False
    Private _valorDefecto As String = ""

    Protected inicializar As Boolean = True ' nuevo
    Protected fecha1, fecha2 As Date

    Friend WithEvents cbxDeposito As ComboBox
    Friend WithEvents cbxUsuario As ComboBox

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Handles ControlAdded on SplitContainer1 itself. Any control added there other than spcIzq is
    ''' moved into spcIzq.Panel1; spcIzq is excluded so the left split stays in place.
    ''' </summary>
    Private Sub SplitContainer1_Panel1_ControlAdded(sender As Object, e As ControlEventArgs) Handles SplitContainer1.ControlAdded
        If e.Control IsNot spcIzq Then
            SplitContainer1.Panel1.Controls.Remove(e.Control)
            spcIzq.Panel1.Controls.Add(e.Control)
        End If
    End Sub

    Private Sub MostrarSeccionAutorizacion()
        ' Verificamos si el usuario tiene permisos para autorizar la impresión de reportes
        If ClsPermisos.EstaAutorizadoPara(ClsVariablesSesion.Instancia.Usuario, "AUTORIZAR IMPRESION REPORTES", False, "", "Creado dinamicamente, agregar descripcion") Then
            ' Autorizado para autorizar -> mostramos la sección
            spcIzq.Panel2Collapsed = False
            AplicarPropiedad(lblTitAutorizacion, "ForeColor", "ColorResaltado")
        Else
            ' No autorizado para autorizar -> Ocultamos la sección.
            spcIzq.Panel2Collapsed = True
        End If
        ' Mostramos o no los datos de la autorización
        MostrarAutorizacion()
    End Sub

    Private ReadOnly Property vNombreAutorizacionReporte As String
        Get
            ' For example, a NombreFuncion of "Ventas" gives "IMPRIMIR_REPORTE_VENTAS".
            Return "IMPRIMIR_REPORTE_" & NombreFuncion.ToUpper()
        End Get
    End Property

    Private Sub MostrarAutorizacion()
        ' Find returns the first entry whose upper-cased name matches, or Nothing. The outcome
        ' picks one of two modes: with an authorization, print and export depend on the user's
        ' permission; without one, both stay available to everyone.
        Dim autorizacion = ClsEnumerados.Instancia.lst_autorizacion.Find(Function(x) x.nombre.ToUpper = Me.vNombreAutorizacionReporte)
        If autorizacion IsNot Nothing Then
            ' YA EXISTE UNA AUTORIZACION PARA EL FORM (NombreFuncion)
            lblAutorizacion.Text = autorizacion.nombre
            ' The Tag tells lklCrearAutorizacion_LinkClicked which action the link currently
            ' performs.
            lklCrearAutorizacion.Tag = "QUITAR"
            lklCrearAutorizacion.Text = "Quitar Autorización"
            ttp.SetToolTip(lklCrearAutorizacion, "Si quita la autorización, cualquier usuario podrá imprimir o exportar el reporte.")
            lklUsuarios.Visible = True
            If ClsPermisos.EstaAutorizadoPara(ClsVariablesSesion.Instancia.Usuario, Me.vNombreAutorizacionReporte, False, "", "Creado dinamicamente, agregar descripcion") Then
                Me.ReportViewer1.ShowExportButton = True
                Me.ReportViewer1.ShowPrintButton = True
            Else
                Me.ReportViewer1.ShowExportButton = False
                Me.ReportViewer1.ShowPrintButton = False
            End If
        Else
            ' NO EXISTE UNA AUTORIZACION PARA EL FORM (NombreFuncion)
            lblAutorizacion.Text = "(Reporte sin autorización creada)"
            lklCrearAutorizacion.Tag = "CREAR"
            lklCrearAutorizacion.Text = "Crear Autorización"
            ttp.SetToolTip(lklCrearAutorizacion, "Si agrega una autorización, sólo los usuarios con autorización podrán imprimir o exportar el reporte.")
            lklUsuarios.Visible = False
            Me.ReportViewer1.ShowExportButton = True
            Me.ReportViewer1.ShowPrintButton = True
        End If
    End Sub

    Private Sub lklCrearAutorizacion_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lklCrearAutorizacion.LinkClicked
        ' Tag is only ever set to "CREAR" or "QUITAR" by MostrarAutorizacion, so every other value
        ' takes the removal branch.
        If lklCrearAutorizacion.Tag = "CREAR" Then
            ' estaAutorizadoPara crea automaticamente autorizaciones nuevas con el mismo nombre
            EstaAutorizadoPara(ClsVariablesSesion.Instancia.Usuario, Me.vNombreAutorizacionReporte, False, "", "Creado dinamicamente, agregar descripcion")
        Else
            Dim autorizacion = ClsEnumerados.Instancia.lst_autorizacion.Find(Function(x) x.nombre.ToUpper = Me.vNombreAutorizacionReporte)
            If autorizacion IsNot Nothing Then
                ' OrElse short-circuits, so when no users are assigned the authorization is
                ' removed without asking. With 3 users the prompt reads "asignada a 3 usuarios"
                ' and removal happens only on Yes.
                If autorizacion.lst_UsuarioAutorizado.Count = 0 OrElse MessageBox.Show("La autorización está actualmente asignada a " & autorizacion.lst_UsuarioAutorizado.Count & " usuarios. ¿Está seguro de que desea quitarla?", "Atención", MessageBoxButtons.YesNo, MessageBoxIcon.None) = DialogResult.Yes Then
                    autorizacion.Delete(Cls.getConn, Nothing)
                    ' Clears the list reference after the delete. MostrarAutorizacion, called
                    ' right after, reads lst_autorizacion again.
                    ClsEnumerados.Instancia.lst_autorizacion = Nothing
                End If
            End If
        End If
        ' Runs on every path, including a No answer, so the link text and viewer buttons always
        ' match the current authorization.
        MostrarAutorizacion()
    End Sub

    Private Sub lklUsuarios_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lklUsuarios.LinkClicked
        With New FrmUsuariosAutorizados(Me.vNombreAutorizacionReporte)
            ' ShowDialog cannot show an MDI child, so the parent is cleared first.
            .MdiParent = Nothing
            .ShowDialog()
            ' Called after the dialog closes so any change made there is reflected. Dispose
            ' follows because a form shown with ShowDialog is not disposed when it closes.
            MostrarAutorizacion()
            .Dispose()
        End With
    End Sub

    ''' <summary>
    ''' Has no members of its own; only its type distinguishes it from other exceptions.
    ''' </summary>
    Private Class FechaFueraDeLimiteException
        Inherits Exception
    End Class

    ''' <summary>
    ''' Pairs a nullable Boolean, which allows Nothing as a third id, with the text shown for that
    ''' value.
    ''' </summary>
    Public Class Booleano
        Public Property id As Boolean?
        Public Property valor As String

        Public Sub New(id As Boolean?, valor As String)
            Me.id = id
            Me.valor = valor
        End Sub

    End Class

    Private Class ListaFiltroBelvitix

        ''' <summary>
        ''' Height of the title row. Acomodar uses it to center the links vertically, and
        ''' AltoSinLista includes it.
        ''' </summary>
        Public Const ALTO_TITULO As Integer = 26
        Private Const SEP As Integer = 3
        ''' <summary>
        ''' Points added to the base font size for the title, so an 8.25 pt parent font gives a
        ''' 10.75 pt title.
        ''' </summary>
        Private Const AGRANDAR_TITULO As Single = 2.5

        Private ReadOnly titulo As String
        Private ReadOnly todos As List(Of Object)
        Private ReadOnly tildados As New HashSet(Of Object)
        Private ReadOnly erp As ErrorProvider ' para asignarle el error cuando el checklistbox no tiene ningún elemento tildado.
        ''' <summary>
        ''' Set while Filtrar rebuilds the list, so any ItemCheck raised during the rebuild leaves
        ''' tildados untouched.
        ''' </summary>
        Private cargando As Boolean = False
        Public ReadOnly lbl As Label
        Public ReadOnly lklTodos As LinkLabel
        Public ReadOnly lklNinguno As LinkLabel
        Public ReadOnly txtBuscar As System.Windows.Forms.TextBox
        Public ReadOnly clb As CheckedListBox

        <DllImport("user32.dll", CharSet:=CharSet.Unicode)>
        Private Shared Function SendMessage(ByVal hWnd As IntPtr,
                                            ByVal msg As Integer,
                                            ByVal wParam As IntPtr,
                                            ByVal lParam As String) _
                                            As IntPtr
        End Function
        Private Const EM_SETCUEBANNER As Integer = &H1501

        Private _expandido As Boolean = False
        Public Event CambioExpandido As EventHandler

        ''' <summary>
        ''' Set while AgrandarFuenteTitulo assigns lbl.Font, so the FontChanged handler does not
        ''' enlarge the font again in a loop.
        ''' </summary>
        Private agrandandoFuente As Boolean = False
        ''' <summary>
        ''' Set while MarcarVisibles checks many rows, so the title is updated once at the end
        ''' instead of once per row.
        ''' </summary>
        Private marcandoVarios As Boolean = False

        ''' <summary>
        ''' None of the five controls is added to a container here; Acomodar only positions them.
        ''' ActualizarTitulo calls erp.SetError whenever something is checked, so erp must be
        ''' supplied for any non-empty list. A new filter starts collapsed with every item checked;
        ''' with 12 items the title reads "► " &amp; titulo &amp; ": 12 de 12".
        ''' </summary>
        Public Sub New(nombre As String, titulo As String, displayMember As String, lst As IList, erp As ErrorProvider)
            Me.titulo = titulo
            Me.erp = erp
            ' ToList copies the items, so later changes to lst do not reach this filter.
            todos = lst.Cast(Of Object)().ToList()
            tildados.UnionWith(todos) ' tildados empieza con todos los elementos
            lbl = New Label() With {
                .Name = "lbl" & nombre,
                .AutoSize = False,
                .AutoEllipsis = True,
                .Height = ALTO_TITULO,
                .TextAlign = ContentAlignment.MiddleLeft,
                .Cursor = Cursors.Hand
            }

            lklTodos = New LinkLabel() With {
                .Name = "lklTodos" & nombre,
                .Text = "Todos",
                .AutoSize = True
            }

            lklNinguno = New LinkLabel() With {
                .Name = "lklNinguno" & nombre,
                .Text = "Ninguno",
                .AutoSize = True
            }

            txtBuscar = New System.Windows.Forms.TextBox() With {
                .Name = "txtBuscar" & nombre
            }

            clb = New CheckedListBox() With {
                .Name = nombre,
                .FormattingEnabled = True,
                .CheckOnClick = True,
                .IntegralHeight = False,
                .HorizontalScrollbar = True,
                .DisplayMember = displayMember
            }

            ' The title follows the font of whatever container the label is placed in, enlarged by
            ' AGRANDAR_TITULO.
            AddHandler lbl.ParentChanged, Sub(s, e)
                                              If lbl.Parent IsNot Nothing Then
                                                  AgrandarFuenteTitulo(lbl.Parent.Font)
                                              End If
                                          End Sub

            ' If another font is assigned to the label from outside, it is enlarged from that new
            ' size. A 9 pt font becomes 11.5 pt.
            AddHandler lbl.FontChanged, Sub(s, e)
                                            If Not agrandandoFuente Then
                                                AgrandarFuenteTitulo(lbl.Font)
                                            End If
                                        End Sub

            AddHandler lbl.Click, Sub(s, e)
                                      Me.Expandido = Not Me.Expandido
                                  End Sub

            ' MarcarVisibles only touches rows that the current search shows. Hidden items keep
            ' their checked state in tildados.
            AddHandler lklTodos.LinkClicked, Sub(s, e)
                                                 MarcarVisibles(True)
                                             End Sub

            AddHandler lklNinguno.LinkClicked, Sub(s, e)
                                                   MarcarVisibles(False)
                                               End Sub

            AddHandler txtBuscar.TextChanged, Sub(r, e) Filtrar()

            ' The cue banner needs a window handle, so it is sent on HandleCreated. A wParam of 1
            ' keeps the banner visible while the box has focus. Mono's user32 has no SendMessage:
            ' there the box goes without its banner.
            AddHandler txtBuscar.HandleCreated, Sub(s, e)
                                                    Try
                                                        SendMessage(txtBuscar.Handle, EM_SETCUEBANNER, New IntPtr(1), "Buscar " & titulo.ToLower() & "...")
                                                    Catch ex As EntryPointNotFoundException
                                                    End Try
                                                End Sub

            AddHandler clb.ItemCheck, AddressOf clb_ItemCheck
            AddHandler clb.Validating, AddressOf clb_Validating

            ' Hides the list controls for the collapsed state first. Filtrar then fills clb and
            ' sets the title text.
            MostrarControlesLista()
            Filtrar()
        End Sub

        Private Sub AgrandarFuenteTitulo(fuenteBase As Font)
            agrandandoFuente = True
            ' Builds a new Font from the base font's family and style. The flag set around this
            ' line stops the FontChanged handler from enlarging it a second time.
            lbl.Font = New Font(fuenteBase.FontFamily, fuenteBase.Size + AGRANDAR_TITULO, fuenteBase.Style)
            agrandandoFuente = False
        End Sub

        Public Property Expandido As Boolean
            Get
                Return _expandido
            End Get
            Set(value As Boolean)
                ' Acts only on a real change. Bottom depends on _expandido, so CambioExpandido
                ' lets subscribers re-place the filters stacked below this one.
                If Not _expandido = value Then
                    _expandido = value
                    MostrarControlesLista()
                    ActualizarTitulo()
                    RaiseEvent CambioExpandido(Me, EventArgs.Empty)
                    If _expandido Then
                        txtBuscar.Focus()
                    End If
                End If
            End Set
        End Property

        ''' <summary>
        ''' Muestra u oculta todos los controles de filtro menos el label de titulo
        ''' </summary>
        Private Sub MostrarControlesLista()
            lklTodos.Visible = _expandido
            lklNinguno.Visible = _expandido
            txtBuscar.Visible = _expandido
            clb.Visible = _expandido
        End Sub

        ''' <summary>
        ''' El alto que ocupa el filtro si está expandido, sin contar la lista
        ''' </summary>
        Public ReadOnly Property AltoSinLista As Integer
            Get
                ' With a 20-pixel search box this is 26 + 3 + 20 + 3 = 52.
                Return ALTO_TITULO + SEP + txtBuscar.Height + SEP
            End Get
        End Property

        Public ReadOnly Property Bottom As Integer
            Get
                ' When collapsed, only the title row takes space, so the next filter can start
                ' right under it.
                Return If(_expandido, clb.Bottom, lbl.Bottom)
            End Get
        End Property

        Public Sub Acomodar(x As Integer, top As Integer, ancho As Integer, altoLista As Integer)
            ' dejamos los linkLabel y el label centrados respecto del titulo
            lklNinguno.Location = New Point(x + ancho - lklNinguno.Width, top + (ALTO_TITULO - lklNinguno.Height) \ 2)
            lklTodos.Location = New Point(lklNinguno.Left - lklTodos.Width - 6, lklNinguno.Top)
            ' acortamos un poco el label si los links se solapan con el principio del mismo
            Dim anchoTitulo As Integer = If(_expandido, lklTodos.Left - x - 4, ancho)
            lbl.SetBounds(x, top, Math.Max(10, anchoTitulo), ALTO_TITULO)
            txtBuscar.SetBounds(x, lbl.Bottom + SEP, ancho, txtBuscar.Height)
            clb.SetBounds(x, txtBuscar.Bottom + SEP, ancho, altoLista)
        End Sub

        Public ReadOnly Property TodosTildados As Boolean
            Get
                Return tildados.Count.Equals(todos.Count)
            End Get
        End Property

        ''' <typeparam name="T">
        ''' El tipo de los elementos que aparecen en la lista.
        ''' </typeparam>
        Public Function Seleccionados(Of T)() As List(Of T)
            ' Keeps the order of the original list, not the order items were checked in. CType
            ' throws InvalidCastException if T does not match the item type.
            Return todos.Where(Function(o) tildados.Contains(o)).Select(Function(o) CType(o, T)).ToList()
        End Function

        ''' <summary>
        ''' Matching is culture-aware and ignores case and diacritics, so "cordoba" finds "Córdoba".
        ''' GetItemText compares the DisplayMember text, not the object itself.
        ''' </summary>
        Private Sub Filtrar()
            Dim pattern As String = txtBuscar.Text.Trim()
            Dim ItemIte As CompareInfo = CultureInfo.CurrentCulture.CompareInfo
            cargando = True
            clb.BeginUpdate()
            clb.Items.Clear()
            For Each o In todos
                ' The pattern is trimmed, so a search of only spaces shows every item.
                If pattern = "" OrElse
                   ItemIte.IndexOf(clb.GetItemText(o), pattern, CompareOptions.IgnoreCase Or CompareOptions.IgnoreNonSpace) >= 0 Then
                    ' The checked state comes from tildados, so items reappear with the marks they
                    ' had before they were filtered out.
                    clb.Items.Add(o, tildados.Contains(o))
                End If
            Next
            clb.EndUpdate()
            cargando = False
            ActualizarTitulo()
        End Sub

        Private Sub MarcarVisibles(marcar As Boolean)
            marcandoVarios = True
            clb.BeginUpdate()
            For i As Integer = 0 To clb.Items.Count - 1
                ' Each SetItemChecked raises ItemCheck, and that handler updates tildados one row
                ' at a time.
                clb.SetItemChecked(i, marcar)
            Next
            clb.EndUpdate()
            marcandoVarios = False
            ActualizarTitulo()
        End Sub

        Private Sub clb_ItemCheck(sender As Object, e As ItemCheckEventArgs)
            If Not cargando Then
                If e.NewValue = CheckState.Checked Then
                    tildados.Add(clb.Items(e.Index))
                Else
                    tildados.Remove(clb.Items(e.Index))
                End If
                If Not marcandoVarios Then
                    ' si marcó varios, cada uno no es buena idea actualizar el título, son muchos updates de la UI extras
                    ActualizarTitulo()
                End If
            End If
        End Sub

        Private Sub ActualizarTitulo()
            ' Uses ▼ when expanded and ► when collapsed, for example "► Zonas: 3 de 12".
            lbl.Text = (If(_expandido, "▼ ", "► ")) & titulo & ": " & tildados.Count & " de " & todos.Count
            ' Clears a pending validation error as soon as at least one item is checked.
            If tildados.Count > 0 Then
                erp.SetError(clb, Nothing)
            End If
        End Sub

        Private Sub clb_Validating(sender As Object, e As CancelEventArgs)
            erp.SetError(clb, Nothing)
            ' Cancelling keeps focus on the list. Expanding it makes the error and the empty list
            ' visible, so a filter with nothing checked cannot be left until at least one item is
            ' checked.
            If tildados.Count = 0 Then
                Me.Expandido = True
                erp.SetError(clb, "Seleccione algún elemento")
                e.Cancel = True
            End If
        End Sub

    End Class

End Class
