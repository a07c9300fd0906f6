' Builds a report screen whose filters and report both come from one public method of this form,
' found by reflection. SeleccionarFuncion runs that method once during Load to build its filters,
' then again from Aceptar and Excel to produce the report or the Excel grid. The filter builders
' stack controls down the left panel from the shared X and Y positions, and the check boxes show
' or hide their search controls. Under Thinfinity VirtualUI, printing and exporting are taken
' over: the report is rendered to a temporary file and handed to the browser. A progress form runs
' on its own thread, and a ManualResetEvent keeps the caller waiting until that form exists.
Option Compare Text
Imports System.ComponentModel
Imports System.Threading
Imports modEntities
Imports modEstilos.ClsEstilo
Imports modFunciones.FuncUtiles
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports Telerik.ReportViewer.WinForms
Imports Telerik.WinControls.Data
Imports Telerik.WinControls.UI

Partial Public Class FrmReportes
    Inherits Form

    ''' <summary>
    ''' Declared WithEvents so the Print and Export handlers below attach to it; SeleccionarFuncion
    ''' also reads its ProcessingState.
    ''' </summary>
    Protected WithEvents ReportViewer1 As Telerik.ReportViewer.WinForms.ReportViewer
    Protected WithEvents SplitContainer1 As SplitContainer
    ''' <summary>
    ''' Its Panel1 is the column that the filter builders fill and that Shown scrolls back to the
    ''' top.
    ''' </summary>
    Protected Friend WithEvents spcIzq As SplitContainer
    Protected Friend WithEvents radCheckedVendedores As RadCheckedDropDownList

    Private WithEvents btnbuscarComprobanteOrdenCompostura As Button
    Private WithEvents btnbuscarOrdenCompostura As Button
    Private WithEvents btnBuscarRemito As Button
    Private WithEvents bntBuscarNota_contenido As Button
    Private WithEvents btnbuscarFactura As Button
    Private WithEvents btnBuscarProceso As Button
    Private WithEvents btnbuscarTransferencia As Button
    Protected WithEvents cbxConciliados As ComboBox
    Protected WithEvents cbxFactNoPagas As ComboBox
    Protected WithEvents cbxReal As ComboBox

    Protected WithEvents chk As System.Windows.Forms.CheckBox
    Protected WithEvents chkUsuarios As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Because the field is WithEvents, the new instance that Proveedor assigns is hooked to
    ''' chkProveedor_CheckedChanged automatically.
    ''' </summary>
    Protected WithEvents chkProveedor As System.Windows.Forms.CheckBox
    Protected WithEvents chkCliente As System.Windows.Forms.CheckBox
    Protected WithEvents chkLogCategoria As System.Windows.Forms.CheckBox
    Private WithEvents btnSeleccionarCuentas As Button
    Private WithEvents btnBuscarCliente As Button
    ''' <summary>
    ''' Starts unsignaled; the progress thread sets it once frmBP is shown, and IniciarBarraProgreso
    ''' blocks on it until then.
    ''' </summary>
    Private ReadOnly _barraLista As New ManualResetEvent(False)
    ''' <summary>
    ''' Being WithEvents, the button created in Proveedor gets btnBuscaProveedor_Click through its
    ''' Handles clause; btnBuscarCliente is wired with AddHandler instead.
    ''' </summary>
    Private WithEvents btnBuscaProveedor As Button

    ''' <summary>
    ''' The first SeleccionarFuncion call happens here, after styling and maximizing, so the report
    ''' method builds its filters on the finished form.
    ''' </summary>
    Private Sub FrmReportes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AplicarEstilo(Me, ClsVariablesSesion.Instancia)

        Me.WindowState = FormWindowState.Maximized

        ' Mostrar/ocultar seccion de autorizacion
        MostrarSeccionAutorizacion()

        ' Setup phase of the report named by NombreFuncion: its filters.
        SeleccionarFuncion(Me)
    End Sub

    ''' <summary>
    ''' Takes over printing only when the configuration parameter is on and VirtualUI is active;
    ''' otherwise Cancel stays False and the viewer prints as usual.
    ''' </summary>
    Private Sub ReportViewer1_Print(sender As Object, e As CancelEventArgs) Handles ReportViewer1.Print
        ' Agregar la funcionalidad específica para ThinfinityVirtualUI antes de enviar a imprimir
        Dim oVirtualUI As New modFunciones.Cybele.Thinfinity.VirtualUI

        If cfg_Configuracion.Param_THINFINITY_USA_IMPRESION_BROWSER AndAlso oVirtualUI.Active Then
            ' Cancel is set before the Try, so the viewer's own printing never runs in this mode,
            ' even when rendering fails.
            e.Cancel = True

            Try
                ' Generar PDF para impresión
                Dim processing As New ReportProcessor()
                Dim instance As New InstanceReportSource()
                instance.ReportDocument = ReportViewer1.Report
                ' Renders whatever report the viewer now holds to PDF, with no device info.
                Dim result As RenderingResult = processing.RenderReport("PDF", instance, Nothing)

                ' On rendering errors no file is written and nothing is sent to print.
                If result.HasErrors Then
                    MessageBox.Show("Error al generar el PDF para imprimir.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                ' Guardar PDF temporal
                Dim tempFilePath As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "Reporte_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ".pdf")
                System.IO.File.WriteAllBytes(tempFilePath, result.DocumentBytes)

                ' Enviar a imprimir usando ThinfinityVirtualUI
                oVirtualUI.PrintPdf(tempFilePath)

            Catch ex As Exception
                MessageBox.Show("Error al imprimir: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Unlike Print, this takes over whenever VirtualUI is active, with no configuration parameter.
    ''' </summary>
    Private Sub ReportViewer1_Export(sender As Object, e As ExportEventArgs) Handles ReportViewer1.Export
        ' Agregar la funcionalidad específica para ThinfinityVirtualUI antes de exportar
        Dim oVirtualUI As New modFunciones.Cybele.Thinfinity.VirtualUI

        If oVirtualUI.Active Then
            ' Establecer Cancel = True para que el control base NO ejecute su lógica interna
            e.Cancel = True

            ' Solicitar nombre de archivo al usuario
            Dim nombreArchivo As String = InputBox(
                "Ingrese el nombre del archivo:",
                "Exportar Reporte",
                "Reporte_" & DateTime.Now.ToString("yyyyMMddHHmmss"))

            ' InputBox returns an empty string on Cancel, so cancelling ends here; because Cancel
            ' is already True, nothing is exported.
            If String.IsNullOrWhiteSpace(nombreArchivo) Then
                Exit Sub
            End If

            Try
                ' Generar el reporte usando el motor de rendering del Report Viewer
                Dim processing As New ReportProcessor()
                Dim instance As New InstanceReportSource()
                instance.ReportDocument = ReportViewer1.Report
                ' Uses the format and device info the user chose in the viewer, so the output
                ' matches the viewer's own export.
                Dim result As RenderingResult = processing.RenderReport(e.RenderingExtension, instance, e.DeviceInfo)

                If result.HasErrors Then
                    MessageBox.Show("Error al generar el reporte.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                ' Agregar extensión correcta al nombre de archivo
                Dim extension As String = "." & result.Extension.ToLower()
                ' Example: "ventas" with extension "XLSX" becomes "ventas.xlsx", while
                ' "ventas.XLSX" is left alone because the check ignores case.
                If Not nombreArchivo.EndsWith(extension, StringComparison.OrdinalIgnoreCase) Then
                    nombreArchivo &= extension
                End If

                ' Guardar archivo temporal
                Dim tempFilePath As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetFileName(nombreArchivo))
                System.IO.File.WriteAllBytes(tempFilePath, result.DocumentBytes)

                ' Usar el método de ThinfinityVirtualUI que abre el navegador para descargar
                oVirtualUI.DownloadFile(tempFilePath, nombreArchivo)

            Catch ex As Exception
                MessageBox.Show("Error al exportar: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Dispatcher for both phases. It searches frm's type for the report method but always invokes
    ''' it on Me.
    ''' </summary>
    Protected Sub SeleccionarFuncion(ByRef frm As Form)

        ' Verificar si el ReportViewer está actualmente procesando
        If ReportViewer1.ProcessingState = ProcessingState.Processing Then
            ' Si está procesando, no hacer nada para evitar cancelar la entrada de datos
            Exit Sub
        End If

        ' String.Replace is ordinal, so only lowercase ñ changes; "Compañía" becomes "Compania",
        ' and an uppercase Ñ stays.
        NombreFuncion = NombreFuncion.Replace("ñ", "n")

        Dim finded As Boolean = False
        ' Parameterless GetMethods returns only public methods, so a report method must be Public
        ' to be found.
        For Each metodo As Reflection.MethodInfo In frm.GetType.GetMethods()
            ' Example: NombreFuncion "Ventas" matches a method named Ventas or ReporteVentas, in
            ' any case. The loop does not stop at a match, so if both exist, both run in
            ' GetMethods order.
            If metodo.Name.ToLower = NombreFuncion.ToLower Or metodo.Name.ToLower = ("reporte" & NombreFuncion.ToLower) Then
                ' Read before the call because the flag can change while the report method runs;
                ' calendar limits are applied only when the call started in the initial state.
                Dim esInicializacionInicial As Boolean = Me.inicializar
                Try
                    ' Reflection wraps the method's exceptions in TargetInvocationException. Only
                    ' a wrapped FechaFueraDeLimiteException is swallowed, and the report still
                    ' counts as found; any other exception leaves this method.
                    metodo.Invoke(Me, Nothing)
                Catch ex As System.Reflection.TargetInvocationException When TypeOf ex.InnerException Is FechaFueraDeLimiteException
                End Try
                If esInicializacionInicial Then LimitarCalendariosConsultaHistorica()
                finded = True

            End If
        Next

        ' Shown only when no public method matched either name form.
        If Not finded Then
            MessageBox.Show("No se encontró el reporte especificado")
        End If

    End Sub

    ''' <summary>
    ''' Runs after Load has filled the filter panel and moves its vertical scroll back to the top.
    ''' </summary>
    Private Sub FrmReportes_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        '---Obtengo el objeto ScrollableControl (Panel)
        Dim panel1 = spcIzq.Panel1

        '---Me aseguro que el Scrollbar esté visible
        If panel1.VerticalScroll.Visible Then

            '---Seteo el valor de inicio a posicion (Y=0)
            panel1.VerticalScroll.Value = panel1.VerticalScroll.Minimum

        End If

    End Sub

    ''' <summary>
    ''' Report phase: the report method runs again and loads its report on the filters.
    ''' </summary>
    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        SeleccionarFuncion(Me)
    End Sub

    ''' <summary>Report phase for the export: the report method fills its grid and offers it to Excel.</summary>
    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        ' The flag tells the report method to fill the grid instead of the viewer. A new grid per
        ' click keeps rows from an earlier export out, and AllowUserToAddRows False keeps the
        ' blank new row out.
        ExportaExcel = True
        dgvExportarExcel = New DataGridView With {.AllowUserToAddRows = False}
        Try
            SeleccionarFuncion(Me)
        Finally
            ' Reset in Finally so a report method that throws cannot leave later Aceptar clicks in
            ' export mode.
            ExportaExcel = False
        End Try
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub FrmReportes_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown

        ' Shows or hides the filter column when PresionoPrueba accepts the key.
        If PresionoPrueba(e) Then
            MostrarOcultarFiltros()
        End If

    End Sub

    ''' <summary>
    ''' Must be set before Load; SeleccionarFuncion rewrites it with ñ replaced.
    ''' </summary>
    Public Property NombreFuncion As String
        Get
            Return Me._NombreFuncion
        End Get
        Set(ByVal Value As String)
            Me._NombreFuncion = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting this also adds date fields, one per count, on every set. Example: 2 gives "Desde:"
    ''' and "Hasta:"; 1 gives one prompt; 3 gives Desde, Hasta and a prompt; 0 or less adds none.
    ''' </summary>
    Public Property Fechas() As Integer
        Get
            Return _cantFechas
        End Get
        Set(ByVal value As Integer)
            _cantFechas = value
            Dim Lba As String = Nothing
            For i As Integer = 1 To value
                If value > 1 And i = 1 Then
                    Lba = "Desde:"
                ElseIf value > 1 And i = 2 Then
                    Lba = "Hasta:"
                Else
                    Lba = "Ingrese o seleccione una fecha"
                End If
                AgrFecha(CShort(i), Lba)
            Next
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as Fechas for date-and-time fields, with labels without a colon and
    ''' Date.MinValue as each field's date.
    ''' </summary>
    Public Property FechaHora() As Integer
        Get
            Return _cantFechahora
        End Get
        Set(ByVal value As Integer)
            _cantFechahora = value
            Dim Lba As String = Nothing
            For i As Integer = 1 To value
                If value > 1 And i = 1 Then
                    Lba = "Desde"
                ElseIf value > 1 And i = 2 Then
                    Lba = "Hasta"
                Else
                    Lba = "Ingrese o seleccione una fecha y hora"
                End If
                AgrFechahora(CShort(i), Lba, Date.MinValue)
            Next
        End Set
    End Property

    ''' <summary>
    ''' Reset first, so the WaitOne below cannot pass on an earlier signal; the caller continues
    ''' only after frmBP is assigned and shown.
    ''' </summary>
    Protected Sub IniciarBarraProgreso()
        _barraLista.Reset()
        Trd = New Thread(AddressOf BarraProgreso)
        Trd.Start()
        ' A background thread does not keep the process alive when the application exits.
        Trd.IsBackground = True
        _barraLista.WaitOne()
    End Sub

    ''' <summary>
    ''' frmBP is created on this worker thread, which therefore owns it; closing it has to be
    ''' marshalled to this thread with frmBP.Invoke.
    ''' </summary>
    Private Sub BarraProgreso()
        Pro = New ProgressBar
        Dim etiqueta As New Label With {
            .Text = "Procesando..."
        }
        frmBP = modFunciones.FuncUtiles.FormularioProgreso(Pro, etiqueta)

        Pro.MarqueeAnimationSpeed = 30

        Pro.Style = ProgressBarStyle.Marquee

        frmBP.TopMost = True
        frmBP.Show()
        _barraLista.Set()
        ' This loop pumps this thread's messages, which keeps the marquee moving and lets
        ' frmBP.Invoke calls from CloseMe run.
        While True
            Application.DoEvents()
            frmBP.StartPosition = FormStartPosition.CenterScreen
        End While


    End Sub

    ''' <summary>
    ''' Runs on the UI thread through Me.Invoke, then passes Close to the thread that owns frmBP.
    ''' </summary>
    Private Sub CloseMe()
        If Not frmBP Is Nothing Then
            frmBP.Invoke(New MethodInvoker(AddressOf frmBP.Close))
        End If
    End Sub

    Protected Sub FinalizarBarraProgreso()
        ' When this form is not visible, the progress form is not closed here.
        If Me.Visible Then
            Try
                Me.Invoke(New MethodInvoker(AddressOf CloseMe))
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Null checks are needed because each report builds only the filters it uses; the button,
    ''' label and combo follow the check box together.
    ''' </summary>
    Private Sub chkProveedor_CheckedChanged(sender As Object, e As EventArgs) Handles chkProveedor.CheckedChanged
        If btnBuscaProveedor IsNot Nothing Then btnBuscaProveedor.Visible = chkProveedor.Checked
        If lblProveedor IsNot Nothing Then lblProveedor.Visible = chkProveedor.Checked
        If cbxRadProveedores IsNot Nothing Then cbxRadProveedores.Visible = chkProveedor.Checked
    End Sub

    Private Sub chkCliente_CheckedChanged(sender As Object, e As EventArgs) Handles chkCliente.CheckedChanged
        If btnBuscarCliente IsNot Nothing Then btnBuscarCliente.Visible = chkCliente.Checked
        If lblCliente IsNot Nothing Then lblCliente.Visible = chkCliente.Checked

        ' Unchecking also clears the label and Cliente, so the report no longer filters by the
        ' client chosen earlier.
        If Not chkCliente.Checked Then
            lblCliente.Text = ""
            Cliente = Nothing
        End If
    End Sub

    Private Sub chkUsuarios_CheckedChanged(sender As Object, e As EventArgs) Handles chkUsuarios.CheckedChanged
        cbxUsuarios.Visible = chkUsuarios.Checked
    End Sub

    ''' <summary>
    ''' Gathers the id of each checked vendedor and reloads the zone list for those ids. With none
    ''' checked, zones are disabled and reloaded with CargarZona(Nothing).
    ''' </summary>
    Protected Friend Sub RadCheckdVendedores_ItemCheckedChanged(sender As Object, e As EventArgs) Handles radCheckedVendedores.ItemCheckedChanged

        Dim usuarios As New List(Of Integer)

        If radCheckedVendedores.CheckedItems.Count > 0 Then
            For Each Item As RadCheckedListDataItem In radCheckedVendedores.CheckedItems
                ' Assumes the list is bound to usuario objects; any other bound type makes CType
                ' throw.
                Dim usr As usuario = CType(Item.DataBoundItem, usuario)
                usuarios.Add(usr.id)
            Next
        End If


        If usuarios.Count > 0 Then
            radCheckedZonas.Enabled = True
            radCheckedZonas.DataSource = CargarZona(usuarios)
        Else
            radCheckedZonas.Enabled = False
            radCheckedZonas.DataSource = CargarZona(Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause; FiltroByCliente wires it with AddHandler. The dialog returns the
    ''' client in its Tag, and Cancel keeps the previous Cliente.
    ''' </summary>
    Protected Friend Sub btnBuscarCliente_Click(sender As Object, e As EventArgs)

        Dim frm As New modEntidad.DlgCliente
        If frm.ShowDialog = DialogResult.OK Then
            Cliente = Nothing
            Cliente = CType(frm.Tag, cliente)
            lblCliente.Text = Cliente.ApeyNom
        End If
        frm.Dispose()

    End Sub

    ''' <summary>Asks for the number of a remito and loads it as the report's remito.</summary>
    Private Sub btnBuscarRemito_Click(sender As Object, e As EventArgs) Handles btnBuscarRemito.Click
        ' Trim turns a Cancel or a blank entry into "", which ends the search.
        Dim Numero = InputBox("Número de remito:", "Buscar Remito").Trim
        If Numero = "" Then Exit Sub
        ' The number is passed as parameter @p0. ORDER BY id DESC puts the highest id first when a
        ' number repeats, and the label shows whether a remito was found.
        remito = Mapeo.ConsultarUno(Of remito)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM remito WHERE num_remito = @p0 ORDER BY id DESC", Numero)
        lblRemito.Text = If(remito Is Nothing, "Remito No Seleccionado", "Remito " & remito.num_remito)
    End Sub

    ''' <summary>Asks for the business name of a supplier and keeps the first that holds it in the button's Tag.</summary>
    Private Sub btnBuscaProveedor_Click(sender As Object, e As EventArgs) Handles btnBuscaProveedor.Click
        Dim Nombre = InputBox("Razón social del proveedor:", "Buscar Proveedor").Trim
        If Nombre = "" Then Exit Sub
        ' The match is a substring anywhere in razon_social, sorted by name and then id. Example:
        ' "sur" matches "Del Sur SA" and "Surtidos", and "Del Sur SA" comes first. The supplier is
        ' kept in the button's Tag, not in a field.
        btnBuscaProveedor.Tag = Mapeo.ConsultarUno(Of proveedor)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM proveedor WHERE razon_social LIKE CONCAT('%', @p0, '%') ORDER BY razon_social, id", Nombre)
        lblProveedor.Text = If(btnBuscaProveedor.Tag Is Nothing, "", CType(btnBuscaProveedor.Tag, proveedor).razon_social)
    End Sub

    ''' <summary>
    ''' Adds the check box, label and button in that order and advances Y by 25, 15 and 25, which is
    ''' 65 in all. The label and button stay hidden until the check box is checked.
    ''' </summary>
    Public Sub Proveedor(Lba As String)
        chkProveedor = New System.Windows.Forms.CheckBox
        With chkProveedor
            .Location = New Point(X, Y)
            .Size = New Size(100, 20)
            .Name = "chkProveedor"
            .Text = "¿Filtrar por Proveedor?"
            .AutoSize = True
        End With
        spcIzq.Panel1.Controls.Add(chkProveedor)
        Y += 25

        lblProveedor = New Label
        With lblProveedor
            .Location = New Point(X, Y)
            .Size = New Size(100, 20)
            .Name = "lblProveedor"
            .Text = ""
            .AutoSize = True
            .Visible = False
        End With
        SplitContainer1.Panel1.Controls.Add(lblProveedor)
        Y += 15

        btnBuscaProveedor = New Button
        With btnBuscaProveedor
            .Enabled = False
            .ForeColor = System.Drawing.Color.Black
            .Enabled = True
            .Location = New System.Drawing.Point(lblProveedor.Right + 5, Y)
            .Name = "btnBuscaProveedor"
            .Text = "Buscar Proveedor"
            .Size = New System.Drawing.Size(120, 24)
            .UseVisualStyleBackColor = True
            .Visible = False
        End With
        Y += 25
        spcIzq.Panel1.Controls.Add(btnBuscaProveedor)

    End Sub

    ''' <summary>
    ''' With mostrarChk False, the check box is created but never added, and the label and button
    ''' are visible at once. Y then advances by 5, 20 and 25, which is 50, against 75 with the check
    ''' box.
    ''' </summary>
    Public Sub FiltroByCliente(Optional mostrarChk As Boolean = True, Optional txtLabelCliente As String = "")
        Y += 5

        chkCliente = New System.Windows.Forms.CheckBox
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

        lblCliente = New Label
        With lblCliente
            .Location = New Point(X, Y)
            .Size = New Size(100, 20)
            .Name = "lblCliente"
            .Text = ""
            .AutoSize = True
            .Visible = Not mostrarChk
        End With
        SplitContainer1.Panel1.Controls.Add(lblCliente)
        Y += 20

        btnBuscarCliente = New Button
        With btnBuscarCliente
            .Enabled = False
            .ForeColor = System.Drawing.Color.Black
            .Enabled = True
            .Location = New System.Drawing.Point(lblCliente.Right + 5, Y)
            .Name = "btnBuscarCliente"
            .Text = "Buscar Cliente"
            .Size = New System.Drawing.Size(120, 24)
            .UseVisualStyleBackColor = True
            .Visible = Not mostrarChk
        End With

        ' Preset label text, shown before any client is chosen.
        lblCliente.Text = txtLabelCliente

        ' Each call creates a new button, so each button gets exactly one handler.
        AddHandler btnBuscarCliente.Click, AddressOf btnBuscarCliente_Click
        Y += 25
        spcIzq.Panel1.Controls.Add(btnBuscarCliente)

    End Sub

    Public Sub AgrTexto(textoLabel As String, Nro As Short, esNumero As Boolean)
        ' Hands the shared X and Y, the filter panel, field number Nro and the label to ClsRep.
        ClsRep.AgregarTexto(X, Y, spcIzq.Panel1, Nro, textoLabel, esNumero)
    End Sub

    Protected Sub AgrFecha(Nro As Short, Lba As String)
        ClsRep.AgrFecha(X, Y, spcIzq.Panel1, Nro, Lba)
    End Sub

    Protected Sub AgrFechaMes(Nro As Short, Lba As String)
        ClsRep.AgrFechaMes(X, Y, spcIzq.Panel1, Nro, Lba)
    End Sub

    Protected Sub AgrFechaAnio(Nro As Short, Lba As String, fechaDefecto As Date)
        ClsRep.AgrFechaAnio(X, Y, spcIzq.Panel1, Nro, Lba, fechaDefecto)
    End Sub

    Public Sub AgrComboboxCajas(sucursalId As Integer, Optional opcionTodas As Boolean = True)
        ' Keeps the cajas of one sucursal; since sucursal_id is the same for all of them, the sort
        ' is in effect by name.
        Dim lstCajaSucursal = (From cj In ClsEnumerados.Instancia.lstCaja
                               Where cj.sucursal_id = sucursalId
                               Order By cj.sucursal_id, cj.nombre).ToList

        ' The "(TODAS)" entry goes at index 0 and has only its name set.
        If opcionTodas Then lstCajaSucursal.Insert(0, New caja With {.nombre = "(TODAS)"})

        ' Passes the prepared list to the overload that takes a list.
        AgrComboboxCajas(lstCajaSucursal)
    End Sub

End Class
