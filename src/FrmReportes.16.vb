Option Compare Text

Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.Runtime.InteropServices
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.DirectoryServices.ActiveDirectory
Imports modEntities
Imports modEntidad.ClsEntidad
Imports modEntities.ClsMain
Imports modEstilos.ClsEstilo
Imports modFiscal.ClsMTX
Imports modFunciones.ClsFunciones
Imports modPermisos
Imports modPermisos.ClsPermisos
Imports modRecursos
Imports modRecursos.Recursos
Imports modWebServices.ClsWebservices
Imports modReportes.qryReportesConSubreportes
Imports Telerik.ReportViewer.WinForms.ReportViewerBase
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting.Processing
Imports UC_FechaAmigable.Fecha

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

    Public Sub AjustesCreditos()
        ' Each report sub runs twice. The first call, with inicializar True, builds the filter
        ' controls and title and clears the flag. Later calls read the filters and load the
        ' report.
        If Me.inicializar Then
            Me.AgrFecha(1, "Ajustes al:")
            Me.Text = "Ajustes de Creditos"
            Me.inicializar = False
        Else
            CargarFecha1Fecha2(True)
            Dim rptAjustes As New rptAjustesCreditos(ClsVariablesSesion.Instancia)
            rptAjustes.CargarDatos(fecha1, Nothing)
            ReportViewer1.Report = rptAjustes
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub OrdenEntregaCliente()
        If inicializar Then
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            ComboSucursales(True)
            Text = "Informe de Ordenes de Entrega por Cliente"
            inicializar = False
        Else
            CargarFecha1Fecha2(True)
            Dim rptOrdenes As New rptOrdenesEntregaPorCliente(ClsVariablesSesion.Instancia)
            rptOrdenes.CargarDatos(fecha1, fecha2, cbxSucursal.SelectedItem)
            ReportViewer1.Report = rptOrdenes
            ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub CaidaDeCartera()
        If Me.inicializar Then
            Me.AgrFecha(1, "Desde:")
            Me.AgrFecha(2, "Hasta:")
            Me.Text = "Caida de Cartera"
            Me.inicializar = False
        Else
            CargarFecha1Fecha2(True)
            Dim rptCaida As New rptCaidaDeCartera()
            rptCaida.CargarDatos(fecha1, fecha2)
            Me.ReportViewer1.Report = rptCaida
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub

    Public Sub StockValorizadoCombinacion()
        If Me.inicializar Then

            ComboSucursalesYDepositos(True)
            SelectorRubros(False, True, 200)
            Y += 70

            Me.Text = "Stock Valorizado"

            Me.inicializar = False
        Else
            Dim rubros As New List(Of rubro)

            rubros = ClsRubro.getRubrosSeleccionados(Me.tvRubros)
            Dim rptstockvalorizado As New rptStockValorizadoCombiacion
            Dim sucursalId As Integer = 0
            ' Without a branch selection, sucursalId stays 0.
            If cbxSucursalConDeposito IsNot Nothing AndAlso cbxSucursalConDeposito.SelectedValue IsNot Nothing Then
                sucursalId = cbxSucursalConDeposito.SelectedValue
            End If

            Dim depositoId As Integer = 0
            ' SelectedValue can hold a non-numeric value, and converting it to Integer would
            ' throw. In that case, or with nothing selected, depositoId stays 0.
            If cbxDepositoPorSucursal IsNot Nothing AndAlso cbxDepositoPorSucursal.SelectedValue IsNot Nothing AndAlso IsNumeric(cbxDepositoPorSucursal.SelectedValue) Then
                depositoId = cbxDepositoPorSucursal.SelectedValue
            End If


            ' An empty category selection is passed as Nothing rather than as an empty list.
            If rubros.Count > 0 Then
                rptstockvalorizado.CargarDatos(rubros, False, sucursalId, depositoId)
            Else
                rptstockvalorizado.CargarDatos(Nothing, False, sucursalId, depositoId)
            End If

            ReportViewer1.Report = rptstockvalorizado
            ReportViewer1.RefreshReport()

        End If
    End Sub

    ''' <summary>
    ''' Every control added to the split container except spcIzq is moved into spcIzq.Panel1. Filter
    ''' controls therefore sit above the authorisation section in spcIzq.Panel2. Skipping spcIzq
    ''' keeps it from being moved into its own panel.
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
            ' For example, NombreFuncion "CaidaDeCartera" gives "IMPRIMIR_REPORTE_CAIDADECARTERA".
            ' The lookups uppercase the stored name, so its case does not matter.
            Return "IMPRIMIR_REPORTE_" & NombreFuncion.ToUpper()
        End Get
    End Property

    Private Sub MostrarAutorizacion()
        Dim autorizacion = ClsEnumerados.Instancia.lst_autorizacion.Find(Function(x) x.nombre.ToUpper = Me.vNombreAutorizacionReporte)
        If autorizacion IsNot Nothing Then
            ' YA EXISTE UNA AUTORIZACION PARA EL FORM (NombreFuncion)
            lblAutorizacion.Text = autorizacion.nombre
            lklCrearAutorizacion.Tag = "QUITAR"
            lklCrearAutorizacion.Text = "Quitar Autorización"
            ttp.SetToolTip(lklCrearAutorizacion, "Si quita la autorización, cualquier usuario podrá imprimir o exportar el reporte.")
            lklUsuarios.Visible = True
            ' Once an authorisation exists, print and export are shown only to users who hold it.
            ' Without one, they are shown to everyone.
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
        ' Tag is set in MostrarAutorizacion and decides whether the link creates or removes the
        ' authorisation. Calling EstaAutorizadoPara with the report's name creates the
        ' authorisation when it is missing.
        If lklCrearAutorizacion.Tag = "CREAR" Then
            ' estaAutorizadoPara crea automaticamente autorizaciones nuevas con el mismo nombre
            EstaAutorizadoPara(ClsVariablesSesion.Instancia.Usuario, Me.vNombreAutorizacionReporte, False, "", "Creado dinamicamente, agregar descripcion")
        Else
            Dim autorizacion = ClsEnumerados.Instancia.lst_autorizacion.Find(Function(x) x.nombre.ToUpper = Me.vNombreAutorizacionReporte)
            If autorizacion IsNot Nothing Then
                ' With no users assigned, the authorisation is deleted without asking. Otherwise
                ' the user must confirm with Yes.
                If autorizacion.lst_UsuarioAutorizado.Count = 0 OrElse MessageBox.Show("La autorización está actualmente asignada a " & autorizacion.lst_UsuarioAutorizado.Count & " usuarios. ¿Está seguro de que desea quitarla?", "Atención", MessageBoxButtons.YesNo, MessageBoxIcon.None) = DialogResult.Yes Then
                    autorizacion.Delete(Cls.getConn, Nothing)
                    ClsEnumerados.Instancia.lst_autorizacion = Nothing
                End If
            End If
        End If
        ' Runs after both branches so the label, the link text and the print/export buttons match
        ' the new state.
        MostrarAutorizacion()
    End Sub

    Private Sub lklUsuarios_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lklUsuarios.LinkClicked
        With New FrmUsuariosAutorizados(Me.vNombreAutorizacionReporte)
            .MdiParent = Nothing
            .ShowDialog()
            ' Assignments may have changed in the dialog, so the print/export buttons are
            ' recomputed after it closes.
            MostrarAutorizacion()
        End With
    End Sub

    Public Sub ReporteAsistenciasANVIZ()
        ' The wait cursor covers both the initialising call and the loading call.
        Me.Cursor = Cursors.WaitCursor
        If Me.inicializar Then
            Me.Text = "Reporte - Asistencias"
            AgrFecha(1, "Desde:")
            AgrFecha(2, "Hasta:")
            Me.inicializar = False
        Else
            CargarFecha1Fecha2(True)
            ' Only this report rejects an inverted range. No report is loaded and the previous one
            ' stays in the viewer.
            If fecha1 > fecha2 Then
                MessageBox.Show("La fecha 'Desde' debe ser anterior a la fecha 'Hasta'", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim rptAsist As New rptAsistencias()
                rptAsist.CargarDatos(fecha1, fecha2)
                ReportViewer1.Report = rptAsist
                ReportViewer1.RefreshReport()
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Class FechaFueraDeLimiteException
        Inherits Exception
    End Class

    Public Class Booleano
        ''' <summary>
        ''' id is nullable, so an entry can carry Nothing as well as True or False.
        ''' </summary>
        Public Property id As Boolean?
        Public Property valor As String

        Public Sub New(id As Boolean?, valor As String)
            Me.id = id
            Me.valor = valor
        End Sub

    End Class

    Private Class ListaFiltroBelvitix

        Public Const ALTO_TITULO As Integer = 26
        Private Const SEP As Integer = 3
        Private Const AGRANDAR_TITULO As Single = 2.5

        Private ReadOnly titulo As String
        Private ReadOnly todos As List(Of Object)
        Private ReadOnly tildados As New HashSet(Of Object)
        ''' <summary>
        ''' ErrorProvider used to flag the list when no element is checked.
        ''' </summary>
        Private ReadOnly erp As ErrorProvider ' para asignarle el error cuando el checklistbox no tiene ningún elemento tildado.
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

        Private agrandandoFuente As Boolean = False
        Private marcandoVarios As Boolean = False

        Public Sub New(nombre As String, titulo As String, displayMember As String, lst As IList, erp As ErrorProvider)
            Me.titulo = titulo
            Me.erp = erp
            todos = lst.Cast(Of Object)().ToList()
            ' Every element starts checked, so the title first reads "N de N".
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

            AddHandler lbl.ParentChanged, Sub(s, e)
                                              If lbl.Parent IsNot Nothing Then
                                                  AgrandarFuenteTitulo(lbl.Parent.Font)
                                              End If
                                          End Sub

            ' Setting lbl.Font raises FontChanged again. agrandandoFuente stops the enlarged font
            ' from being enlarged once more.
            AddHandler lbl.FontChanged, Sub(s, e)
                                            If Not agrandandoFuente Then
                                                AgrandarFuenteTitulo(lbl.Font)
                                            End If
                                        End Sub

            AddHandler lbl.Click, Sub(s, e)
                                      Me.Expandido = Not Me.Expandido
                                  End Sub

            AddHandler lklTodos.LinkClicked, Sub(s, e)
                                                 MarcarVisibles(True)
                                             End Sub

            AddHandler lklNinguno.LinkClicked, Sub(s, e)
                                                   MarcarVisibles(False)
                                               End Sub

            AddHandler txtBuscar.TextChanged, Sub(r, e) Filtrar()

            ' The cue banner needs a window handle, so it is sent on HandleCreated. A wParam of 1
            ' keeps the banner visible while the box has focus.
            AddHandler txtBuscar.HandleCreated, Sub(s, e)
                                                    SendMessage(txtBuscar.Handle, EM_SETCUEBANNER, New IntPtr(1), "Buscar " & titulo.ToLower() & "...")
                                                End Sub

            AddHandler clb.ItemCheck, AddressOf clb_ItemCheck
            AddHandler clb.Validating, AddressOf clb_Validating

            MostrarControlesLista()
            Filtrar()
        End Sub

        Private Sub AgrandarFuenteTitulo(fuenteBase As Font)
            agrandandoFuente = True
            ' For example, a base font of 8.25 pt gives a 10.75 pt title.
            lbl.Font = New Font(fuenteBase.FontFamily, fuenteBase.Size + AGRANDAR_TITULO, fuenteBase.Style)
            agrandandoFuente = False
        End Sub

        Public Property Expandido As Boolean
            Get
                Return _expandido
            End Get
            Set(value As Boolean)
                ' Nothing runs and no event is raised unless the value actually changes.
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
                ' For example, with a 20 px search box: 26 + 3 + 20 + 3 = 52 px.
                Return ALTO_TITULO + SEP + txtBuscar.Height + SEP
            End Get
        End Property

        Public ReadOnly Property Bottom As Integer
            Get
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
            ' The original list order is kept, not the order of checking. CType throws if T does
            ' not match the element type.
            Return todos.Where(Function(o) tildados.Contains(o)).Select(Function(o) CType(o, T)).ToList()
        End Function

        Private Sub Filtrar()
            Dim pattern As String = txtBuscar.Text.Trim()
            Dim ItemIte As CompareInfo = CultureInfo.CurrentCulture.CompareInfo
            ' cargando stops clb_ItemCheck from touching tildados while the list is rebuilt. Items
            ' are re-added with their stored check state, and items hidden by the search keep
            ' their place in tildados.
            cargando = True
            clb.BeginUpdate()
            clb.Items.Clear()
            For Each o In todos
                If pattern = "" OrElse
                   ItemIte.IndexOf(clb.GetItemText(o), pattern, CompareOptions.IgnoreCase Or CompareOptions.IgnoreNonSpace) >= 0 Then
                    clb.Items.Add(o, tildados.Contains(o))
                End If
            Next
            clb.EndUpdate()
            cargando = False
            ActualizarTitulo()
        End Sub

        ''' <summary>
        ''' Only the items shown by the current search are changed. Hidden items keep their check
        ''' state.
        ''' </summary>
        Private Sub MarcarVisibles(marcar As Boolean)
            marcandoVarios = True
            clb.BeginUpdate()
            For i As Integer = 0 To clb.Items.Count - 1
                clb.SetItemChecked(i, marcar)
            Next
            clb.EndUpdate()
            marcandoVarios = False
            ActualizarTitulo()
        End Sub

        Private Sub clb_ItemCheck(sender As Object, e As ItemCheckEventArgs)
            If Not cargando Then
                ' ItemCheck fires before the check state changes, so the new state must come from
                ' e.NewValue rather than from the list. tildados is the only record of checks that
                ' survives filtering.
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
            lbl.Text = (If(_expandido, "▼ ", "► ")) & titulo & ": " & tildados.Count & " de " & todos.Count
            ' The error is only cleared here. It is set only in clb_Validating.
            If tildados.Count > 0 Then
                erp.SetError(clb, Nothing)
            End If
        End Sub

        Private Sub clb_Validating(sender As Object, e As CancelEventArgs)
            erp.SetError(clb, Nothing)
            ' With nothing checked, validation is cancelled and focus stays on the list. The
            ' filter is expanded so the error icon can be seen.
            If tildados.Count = 0 Then
                Me.Expandido = True
                erp.SetError(clb, "Seleccione algún elemento")
                e.Cancel = True
            End If
        End Sub

    End Class

End Class
