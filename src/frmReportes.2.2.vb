' Builds a report form whose left panel is filled at run time with filter controls, and which runs
' the chosen report and intercepts printing and exporting. SeleccionarFuncion finds and invokes a
' public method whose name matches NombreFuncion. The filter builders and the Fechas and FechaHora
' setters stack controls into spcIzq.Panel1, each one advancing Y. Under an active Thinfinity
' VirtualUI session, printing and exporting are cancelled in the viewer, rendered with
' ReportProcessor into the temp folder and handed to VirtualUI. A marquee progress window runs on
' its own thread and stops when the shared _barraFinalizada flag is set.
Option Compare Text

Imports modEntities
Imports modEntidad
Imports modFunciones
Imports modWebServices
Imports modFunciones.Cybele.Thinfinity
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports Telerik.ReportViewer.WinForms
Imports modEstilos

Partial Public Class FrmReportes
    Inherits System.Windows.Forms.Form

#Region "Funcionalidad"

    ''' <summary>
    ''' Styling runs before maximizing, and MostrarSeccionAutorizacion runs last, once the form has
    ''' its final layout.
    ''' </summary>
    Private Sub FrmReportes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClsEstilo.AplicarEstilo(Me, ClsVariablesSesion.Instancia)
        Me.WindowState = FormWindowState.Maximized
        MostrarSeccionAutorizacion()
    End Sub

#End Region

#Region "Manejo de Eventos Thinfinity para Telerik Reports"

    ''' <summary>
    ''' Takes over printing only when both the configuration flag is on and VirtualUI is active; in
    ''' every other case the viewer prints normally.
    ''' </summary>
    Private Sub ReportViewer1_Print(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.Print
        Dim _vui As New VirtualUI()

        ' Si Thinfinity VirtualUI está activo y el parámetro de configuración está habilitado
        If cfg_Configuracion.Param_THINFINITY_USA_IMPRESION_BROWSER AndAlso _vui.Active Then
            ' Cancel is set before rendering, so if rendering fails the user gets only the error
            ' message and no standard print dialog.
            e.Cancel = True ' Cancelar la impresión estándar

            Try
                ' Generar el reporte como PDF
                Dim processor As New ReportProcessor()
                Dim instanceSource As New InstanceReportSource()
                instanceSource.ReportDocument = ReportViewer1.Report

                ' Always renders to PDF with no device info, whatever format the viewer would have
                ' used.
                Dim result = processor.RenderReport("PDF", instanceSource, Nothing)

                If result.HasErrors Then
                    MessageBox.Show("Error al generar el PDF para imprimir.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End If

                ' Guardar el archivo PDF temporalmente
                Dim filePath As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), $"Reporte_{DateTime.Now:yyyyMMddHHmmss}.pdf")
                ' The name has seconds resolution: a print at 14:05:09 gives a name ending in
                ' 140509.pdf, and a second print in the same second overwrites that file.
                System.IO.File.WriteAllBytes(filePath, result.DocumentBytes)

                ' Imprimir usando Thinfinity VirtualUI
                _vui.PrintPdf(filePath)

            Catch ex As Exception
                MessageBox.Show("Error al imprimir: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Unlike printing, this takes over every export whenever VirtualUI is active, without checking
    ''' the configuration flag, and keeps the format and device info the user chose in the viewer.
    ''' </summary>
    Private Sub ReportViewer1_Export(sender As Object, e As ExportEventArgs) Handles ReportViewer1.Export
        Dim _vui As New VirtualUI()

        ' Sólo manejar exportaciones cuando Thinfinity VirtualUI está activo
        If _vui.Active Then
            e.Cancel = True ' Cancelar la exportación estándar

            ' Solicitar al usuario el nombre del archivo
            Dim nombreArchivo = InputBox("Ingrese el nombre del archivo:", "Exportar Reporte", $"Reporte_{DateTime.Now:yyyyMMddHHmmss}")

            ' An empty or blank answer ends the export, and so does Cancel, because InputBox then
            ' returns an empty string; the standard export is already cancelled, so no file is
            ' produced.
            If String.IsNullOrWhiteSpace(nombreArchivo) Then
                Return ' Si no se proporciona nombre, salir
            End If

            Try
                ' Generar el reporte usando ReportProcessor
                Dim processor As New ReportProcessor()
                Dim instanceSource As New InstanceReportSource()
                instanceSource.ReportDocument = ReportViewer1.Report

                Dim result = processor.RenderReport(e.RenderingExtension, instanceSource, e.DeviceInfo)

                If result.HasErrors Then
                    MessageBox.Show("Error al generar el reporte.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End If

                ' Determinar la extensión correcta del archivo
                Dim fileExtension As String = "." & result.Extension.ToLower()

                ' If the user types "ventas" and the rendered extension is "XLSX", the name
                ' becomes "ventas.xlsx"; "Ventas.XLSX" is kept as typed because the comparison
                ' ignores case.
                If Not nombreArchivo.EndsWith(fileExtension, System.StringComparison.OrdinalIgnoreCase) Then
                    nombreArchivo &= fileExtension
                End If

                ' Guardar el archivo en el servidor temporalmente
                nombreArchivo = System.IO.Path.GetFileName(nombreArchivo)
                ' The temp path is normalised with GetFullPath so that the StartsWith test below
                ' compares canonical forms; GetFileName above has already removed any folder part
                ' the user typed.
                Dim carpetaTemporal As String = System.IO.Path.GetFullPath(System.IO.Path.GetTempPath())
                Dim filePath As String = System.IO.Path.GetFullPath(System.IO.Path.Combine(carpetaTemporal, nombreArchivo))

                ' The file is written only if a file name is left and the combined full path is
                ' still inside the temp folder.
                If String.IsNullOrWhiteSpace(nombreArchivo) OrElse Not filePath.StartsWith(carpetaTemporal, System.StringComparison.OrdinalIgnoreCase) Then
                    MessageBox.Show("Nombre de archivo no válido.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End If

                ' An existing temp file with the same name is overwritten.
                System.IO.File.WriteAllBytes(filePath, result.DocumentBytes)

                ' Descargar el archivo usando Thinfinity VirtualUI
                _vui.DownloadFile(filePath, nombreArchivo)

            Catch ex As Exception
                MessageBox.Show("Error al exportar: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
#End Region

#Region "Procedimientos generales"

    ''' <summary>
    ''' Does nothing while the viewer is in the Pending state. NombreFuncion must already be set.
    ''' "Años" becomes "anos", which matches a public method of frm named "Anos" or "ReporteAnos" in
    ''' any case. Each match is invoked on Me with no arguments, so matched methods must take no
    ''' parameters and must exist on Me's type.
    ''' </summary>
    Protected Sub SeleccionarFuncion(ByRef frm As Form)
        Dim strClassName As String
        Dim flgEjecutado As Boolean

        If Me.ReportViewer1.ProcessingState <> ProcessingState.Pending Then
            NombreFuncion = NombreFuncion.Replace("ñ", "n")
            flgEjecutado = False
            'obtiene los métodos públicos de la clase
            For Each oMethod As System.Reflection.MethodInfo In frm.GetType.GetMethods
                strClassName = oMethod.Name.ToLower

                If strClassName = NombreFuncion.ToLower OrElse strClassName = "reporte" & NombreFuncion.ToLower Then
                    oMethod.Invoke(Me, Nothing)
                    flgEjecutado = True
                End If
            Next

            If Not flgEjecutado Then
                MessageBox.Show("No se encontró el reporte especificado")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Scrolls the filter panel back to its top once the dynamically added controls are in place.
    ''' </summary>
    Private Sub FrmReportes_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If spcIzq.Panel1.VerticalScroll.Visible Then
            spcIzq.Panel1.VerticalScroll.Value = spcIzq.Panel1.VerticalScroll.Minimum
        End If
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows or hides the filters when ClsEstilo.PresionoPrueba accepts the pressed key.
    ''' </summary>
    Private Sub FrmReportes_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If ClsEstilo.PresionoPrueba(e) Then
            MostrarOcultarFiltros()
        End If
    End Sub

#End Region

#Region "Propiedades Publicas"


    Public Property NombreFuncion() As String
        Get
            Return _NombreFuncion
        End Get
        Set(ByVal value As String)
            _NombreFuncion = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this adds the date pickers: 1 gives one generic prompt, 2 gives "Desde:" and
    ''' "Hasta:", and 3 adds a third generic prompt. A value of 0 or less adds nothing, and setting
    ''' it again adds a new set of controls.
    ''' </summary>
    Public Property Fechas() As Integer
        Get
            Return _cantFechas
        End Get
        Set(ByVal value As Integer)
            _cantFechas = value
            Dim Lbax As String

            For i As Integer = 1 To value
                If value > 1 And i = 1 Then
                    Lbax = "Desde:"
                ElseIf value > 1 And i = 2 Then
                    Lbax = "Hasta:"
                Else
                    Lbax = "Ingrese o seleccione una fecha"
                End If

                AgrFecha(i, Lbax)
            Next
        End Set
    End Property

    ''' <summary>
    ''' Works the same way as Fechas, but its labels have no colon and it calls AgrFechahora with
    ''' Nothing as the third argument.
    ''' </summary>
    Public Property FechaHora() As Integer
        Get
            Return _cantFechahora
        End Get
        Set(ByVal value As Integer)
            _cantFechahora = value
            Dim Lbax As String

            For i As Integer = 1 To value
                If value > 1 And i = 1 Then
                    Lbax = "Desde"
                ElseIf value > 1 And i = 2 Then
                    Lbax = "Hasta"
                Else
                    Lbax = "Ingrese o seleccione una fecha y hora"
                End If

                AgrFechahora(i, Lbax, Nothing)
            Next
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Shared between the UI thread and the progress thread: it is cleared before the thread
    ''' starts, and once it is set the thread's loop ends.
    ''' </summary>
    Private _barraFinalizada As Boolean

    ''' <summary>
    ''' Each call must be followed by FinalizarBarraProgreso, or the progress thread loops forever.
    ''' </summary>
    Protected Sub IniciarBarraProgreso()
        _barraFinalizada = False
        Trd = New System.Threading.Thread(AddressOf BarraProgreso)
        Trd.Start()
        Trd.IsBackground = True
    End Sub

    ''' <summary>
    ''' Runs on Trd. It builds the marquee window through FuncUtiles.FormularioProgreso, then pumps
    ''' messages with DoEvents until the flag is set, and closes the window itself.
    ''' </summary>
    Private Sub BarraProgreso()
        Pro = New ProgressBar()
        Dim lblMensaje = New Label()
        lblMensaje.Text = "Procesando..."
        frmBP = FuncUtiles.FormularioProgreso(Pro, lblMensaje)
        Pro.MarqueeAnimationSpeed = 30
        Pro.Style = ProgressBarStyle.Marquee
        frmBP.TopMost = True
        frmBP.Show()
        Do
            Application.DoEvents()
            frmBP.StartPosition = FormStartPosition.CenterScreen
        Loop Until _barraFinalizada
        frmBP.Close()
    End Sub


    ''' <summary>
    ''' Invoked on this form's thread; frmBP may still be Nothing if the progress thread has not
    ''' created it yet.
    ''' </summary>
    Private Sub CloseMe()
        If frmBP IsNot Nothing Then frmBP.Close()
    End Sub

    ''' <summary>
    ''' The flag is set first so the progress loop exits. Only while this form is visible is CloseMe
    ''' also marshalled to this form's thread, and any exception from Invoke is shown in a message
    ''' box.
    ''' </summary>
    Protected Sub FinalizarBarraProgreso()
        _barraFinalizada = True
        If Me.Visible Then
            Try
                Me.Invoke(New MethodInvoker(AddressOf CloseMe))
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Each control is checked for Nothing because these controls exist only after Proveedor has
    ''' run.
    ''' </summary>
    Private Sub chkProveedor_CheckedChanged(sender As Object, e As EventArgs) Handles chkProveedor.CheckedChanged
        If btnBuscaProveedor IsNot Nothing Then btnBuscaProveedor.Visible = chkProveedor.Checked
        If lblProveedor IsNot Nothing Then lblProveedor.Visible = chkProveedor.Checked
        If cbxRadProveedores IsNot Nothing Then cbxRadProveedores.Visible = chkProveedor.Checked
    End Sub

    ''' <summary>
    ''' Unchecking also clears the shown name and resets Cliente, so any client chosen earlier no
    ''' longer filters.
    ''' </summary>
    Private Sub chkCliente_CheckedChanged(sender As Object, e As EventArgs) Handles chkCliente.CheckedChanged
        If btnBuscarCliente IsNot Nothing Then btnBuscarCliente.Visible = chkCliente.Checked
        If lblCliente IsNot Nothing Then lblCliente.Visible = chkCliente.Checked
        If chkCliente.Checked = False Then
            lblCliente.Text = ""
            Me.Cliente = Nothing
        End If
    End Sub


    Private Sub chkUsuarios_CheckedChanged(sender As Object, e As EventArgs) Handles chkUsuarios.CheckedChanged
        cbxUsuarios.Visible = chkUsuarios.Checked
    End Sub

    ''' <summary>
    ''' Zones depend on the checked sellers. If the sellers with ids 4 and 9 are checked, CargarZona
    ''' receives {4, 9} and the list is enabled; if none are checked, it is disabled and reloaded
    ''' with CargarZona(Nothing).
    ''' </summary>
    Protected Friend Sub RadCheckdVendedores_ItemCheckedChanged(sender As Object, e As EventArgs) Handles radCheckedVendedores.ItemCheckedChanged
        Dim lstIdUsuarios As New List(Of Integer)
        If radCheckedVendedores.CheckedItems.Count > 0 Then
            For Each item As Telerik.WinControls.UI.RadCheckedListDataItem In radCheckedVendedores.CheckedItems
                lstIdUsuarios.Add(CType(item.DataBoundItem, usuario).id)
            Next
        End If
        If lstIdUsuarios.Count > 0 Then
            radCheckedZonas.Enabled = True
            radCheckedZonas.DataSource = CargarZona((lstIdUsuarios))
        Else
            radCheckedZonas.Enabled = False
            radCheckedZonas.DataSource = CargarZona(Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Wired up by FiltroByCliente through AddHandler. On OK the dialog's Tag is taken as the
    ''' chosen client and its ApeyNom is shown. On Cancel the previous client stays.
    ''' </summary>
    Protected Friend Sub btnBuscarCliente_Click(sender As Object, e As EventArgs)
        'Busca cliente
        Using frmD = New DlgCliente()

            If (frmD.ShowDialog() = DialogResult.OK) Then
                Me.Cliente = Nothing
                Me.Cliente = frmD.Tag
                lblCliente.Text = Me.Cliente.ApeyNom
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Adds a checkbox, a label and a search button, and moves Y down by 25 + 15 + 25 = 65. Because
    ''' chkProveedor is handled with Handles, assigning the new checkbox connects
    ''' chkProveedor_CheckedChanged, which shows the hidden label and button when it is checked.
    ''' </summary>
    Public Sub Proveedor(Lba As String)
        chkProveedor = New CheckBox()
        With chkProveedor
            .Location = New Point(X, Y)
            .Size = New Size(100, 20)
            .Name = "chkProveedor"
            .Text = "¿Filtrar por Proveedor?"
            .AutoSize = True
        End With
        spcIzq.Panel1.Controls.Add(chkProveedor)
        Y += 25

        lblProveedor = New Label()
        With lblProveedor
            .Location = New Point(X, Y)
            .Size = New Size(100, 20)
            .Name = "lblProveedor"
            .Text = ""
            .AutoSize = True
            .Visible = False
        End With
        ' The label goes into SplitContainer1.Panel1, not spcIzq.Panel1 like the checkbox and
        ' button.
        Me.SplitContainer1.Panel1.Controls.Add(lblProveedor)
        Y += 15

        btnBuscaProveedor = New Button
        With btnBuscaProveedor
            .Enabled = False
            .ForeColor = Color.Black
            .Enabled = True
            ' The button is placed from the label's Right at this moment, while the label's text
            ' is still empty.
            .Location = New Point(lblProveedor.Right + 5, Y)
            .Name = "btnBuscaProveedor"
            .Text = "Buscar Proveedor"
            .Size = New Size(120, 24)
            .UseVisualStyleBackColor = True
            .Visible = False
        End With
        Y += 25

        spcIzq.Panel1.Controls.Add(btnBuscaProveedor)
    End Sub

    ''' <summary>
    ''' With mostrarChk False no checkbox is shown, and the label and button are visible at once; Y
    ''' moves by 50 instead of 75. chkCliente is still created in either case, so later code that
    ''' reads it never finds Nothing.
    ''' </summary>
    Public Sub FiltroByCliente(Optional mostrarChk As Boolean = True, Optional txtLabelCliente As String = "")
        Y += 5

        chkCliente = New CheckBox()
        If mostrarChk Then
            With chkCliente
                .Location = New Point(X, Y)
                .Size = New Size(100, 20)
                .Name = "chkBuscarCliente"
                .Text = "¿Filtrar por Cliente?"
                .AutoSize = True
            End With
            spcIzq.Panel1.Controls.Add(chkCliente)
            Y += 25
        End If

        lblCliente = New Label()
        With lblCliente
            .Location = New Point(X, Y)
            .Size = New Size(100, 20)
            .Name = "lblCliente"
            .Text = ""
            .AutoSize = True
            .Visible = Not mostrarChk
        End With
        Me.SplitContainer1.Panel1.Controls.Add(lblCliente)
        Y += 20

        btnBuscarCliente = New Button
        With btnBuscarCliente
            .Enabled = False
            .ForeColor = Color.Black
            .Enabled = True
            .Location = New Point(lblCliente.Right + 5, Y)
            .Name = "btnBuscarCliente"
            .Text = "Buscar Cliente"
            .Size = New Size(120, 24)
            .UseVisualStyleBackColor = True
            .Visible = Not mostrarChk
        End With
        lblCliente.Text = txtLabelCliente
        ' This handler is added on every call, so calling FiltroByCliente again builds a new
        ' button with its own handler.
        AddHandler btnBuscarCliente.Click, AddressOf btnBuscarCliente_Click

        Y += 25

        spcIzq.Panel1.Controls.Add(btnBuscarCliente)
    End Sub

    ''' <summary>
    ''' Each of these helpers passes the current X, Y and the filter panel to ClsRep, which builds
    ''' the control.
    ''' </summary>
    Public Sub AgrTexto(textoLabel As String, Nro As Short, esNumero As Boolean)
        ClsRep.AgregarTexto(X, Y, spcIzq.Panel1, Nro, textoLabel, esNumero)
    End Sub

    Protected Sub AgrFecha(Nro As Short, Lba As String)
        ClsRep.AgrFecha(X, Y, spcIzq.Panel1, Nro, Lba, Nothing)
    End Sub

    Protected Sub AgrFechaMes(Nro As Short, Lba As String)
        ClsRep.AgrFechaMes(X, Y, spcIzq.Panel1, Nro, Lba, Nothing)
    End Sub

    Protected Sub AgrFechaAnio(Nro As Short, Lba As String, fechaDefecto As DateTime)
        ClsRep.AgrFechaAnio(X, Y, spcIzq.Panel1, Nro, Lba, fechaDefecto)
    End Sub

    ''' <summary>
    ''' Filters the cached cash registers by branch; because every row has the same sucursal_id,
    ''' they end up ordered by nombre. With opcionTodas, a "(TODAS)" caja with default values for
    ''' its other fields is put first before the list overload builds the combo.
    ''' </summary>
    Public Sub AgrComboboxCajas(sucursalId As Integer, opcionTodas As Boolean)
        Dim query = From c In ClsEnumerados.Instancia.lstCaja
                    Where c.sucursal_id = sucursalId
                    Order By c.sucursal_id, c.nombre
        Dim lst = query.ToList()
        If opcionTodas Then
            lst.Insert(0, New caja With {.nombre = "(TODAS)"})
        End If
        AgrComboboxCajas(lst)
    End Sub


End Class
