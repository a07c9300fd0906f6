Imports System.IO
Imports System.Windows.Forms
Imports modEntities
Imports modReportes
Imports Telerik.ReportViewer.WinForms

''' <summary>
''' Printing and export in a browser session (the VirtualUI stand-in, on while VIRTUALUI_CARPETA names a
''' folder, which plays the browser): FrmReportes with FlujoFondos loaded, and FrmConsultaReports with a
''' transfer, as another module opens it.
''' </summary>
Public Class NavegadorTests

    Private Shared Function Sql(Texto As String, ParamArray Valores() As Object) As Integer
        Return CInt(Mapeo.Ejecutar(ClsVariablesSesion.Instancia.getConn, Texto, Valores))
    End Function

    ''' <summary>Runs Accion in a browser session whose folder it returns; the variable is restored after.</summary>
    Private Shared Function EnNavegador(Accion As Action) As String
        Dim Carpeta = Path.Combine(Path.GetTempPath(), "navegador_" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Carpeta)
        Dim Antes = Environment.GetEnvironmentVariable("VIRTUALUI_CARPETA")
        Environment.SetEnvironmentVariable("VIRTUALUI_CARPETA", Carpeta)
        Try
            Accion()
        Finally
            Environment.SetEnvironmentVariable("VIRTUALUI_CARPETA", Antes)
        End Try
        Return Carpeta
    End Function

    ''' <summary>FrmReportes with FlujoFondos loaded on a cash income of 250 in May 2019, browser printing on.</summary>
    Private Shared Function FlujoFondos() As FrmReportes
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Sql("INSERT INTO parametro (nombre, valor) VALUES ('THINFINITY USA IMPRESION BROWSER', '1')")
        Sql("INSERT INTO cuenta (id, madre_id, descripcion) VALUES (11110000, 0, 'CAJA')")
        Sql("INSERT INTO forma_pago (nombre, tipo, cuenta_id) VALUES ('EFECTIVO', 'EFECTIVO', 11110000)")
        Sql("INSERT INTO proceso_cat (id, descripcion) VALUES (1, 'VENTA'), (2, 'TRANSFERENCIA CAJA')")
        Sql("INSERT INTO proceso (id, proceso_cat_id, sucursal_id, usuario_id, fechahora) VALUES (9920, 1, 1, 1, '2019-05-10')")
        Sql("INSERT INTO libro_diario (proceso_id, cuenta_id, sucursal_id, debe, haber, vencimiento) VALUES (9920, 11110000, 1, 250, 0, '2019-05-10')")
        ClsEnumerados.Instancia = New ClsEnumerados
        Dim Frm = Abrir("FlujoFondos", #2019-05-01#, #2019-05-31#)
        Assert.Empty(Pulsar(Frm))
        Return Frm
    End Function

    Private Shared Function Visor(Frm As Form) As ReportViewer
        Return CType(Control(Frm, "ReportViewer1"), ReportViewer)
    End Function

    ''' <summary>Answers the InputBox of the export: types Nombre and accepts, or cancels when Nombre is Nothing.</summary>
    Private Shared Function Nombrar(Nombre As String) As Func(Of Form, Boolean)
        Return Function(F)
                   If F.Text <> "Exportar Reporte" Then Return False
                   If Nombre Is Nothing Then CType(F.CancelButton, Button).PerformClick() : Return True
                   F.Controls.OfType(Of TextBox).Single.Text = Nombre
                   CType(F.AcceptButton, Button).PerformClick()
                   Return True
               End Function
    End Function

    ' Print sends the report's PDF to the browser; the viewer's own print dialog never opens.
    <Fact>
    Public Sub ImprimirDejaElPdfEnElNavegador()
        Dim Frm = FlujoFondos()
        Dim Mensajes As List(Of String) = Nothing
        Dim Carpeta = EnNavegador(Sub() Mensajes = Dialogos.Mensajes(AddressOf Visor(Frm).PrintReport))
        Frm.Close()
        Assert.Empty(Mensajes)
        Dim Pdf = Directory.GetFiles(Carpeta).Single
        Assert.Matches("Reporte_\d{14}\.pdf$", Pdf)
        Assert.Contains("| 9920 | 1 | False | 0 | 0 |  | CAJA | VENTA", File.ReadAllText(Pdf))
    End Sub

    ' Export asks for the file's name and the browser downloads <name>.<format>.
    <Fact>
    Public Sub ExportarConNombreDescargaElArchivo()
        Dim Frm = FlujoFondos()
        Dim Mensajes As List(Of String) = Nothing
        Dim Carpeta = EnNavegador(Sub() Mensajes = Dialogos.Mensajes(Sub() Visor(Frm).ExportReport("PDF"), Nombrar("FlujoMayo")))
        Frm.Close()
        Assert.Empty(Mensajes)
        Assert.Equal({"FlujoMayo.pdf"}, Directory.GetFiles(Carpeta).Select(AddressOf Path.GetFileName))
        Assert.Contains("| 9920 | 1 | False | 0 | 0 |  | CAJA | VENTA", File.ReadAllText(Path.Combine(Carpeta, "FlujoMayo.pdf")))
    End Sub

    ' Cancelling the name's box exports nothing, neither to the browser nor through the viewer's save dialog.
    <Fact>
    Public Sub ExportarCanceladoNoDescargaNada()
        Dim Frm = FlujoFondos()
        Dim Mensajes As List(Of String) = Nothing
        Dim Carpeta = EnNavegador(Sub() Mensajes = Dialogos.Mensajes(Sub() Visor(Frm).ExportReport("PDF"), Nombrar(Nothing)))
        Frm.Close()
        Assert.Empty(Mensajes)
        Assert.Empty(Directory.GetFiles(Carpeta))
    End Sub

    ' FrmConsultaReports refuses a name that leaves the temporary folder.
    <Fact>
    Public Sub ConsultaReportsRechazaUnNombreFueraDeTemporal()
        ClsVariablesSesion.Instancia.Iniciar(1, 1)
        Dim Proceso = Sql("INSERT INTO proceso (usuario_id, sucursal_id) VALUES (1, 1)")
        Dim Tr = Sql("INSERT INTO transferencia (nro_transferencia, proceso_id, sucursal_origen_id, sucursal_destino_id) VALUES (7, @p0, 1, 1)", Proceso)
        Dim Frm As New FrmConsultaReports
        Frm.ReporteTransferencia(Mapeo.PorId(Of transferencia)(ClsVariablesSesion.Instancia.getConn, "transferencia", Tr))
        Dim Mensajes As List(Of String) = Nothing
        Dim Carpeta = EnNavegador(Sub() Mensajes = Dialogos.Mensajes(Sub() Frm.ReportViewer1.ExportReport("PDF"), Nombrar("../fuera")))
        Frm.Close()
        Assert.Equal({"El nombre de archivo no es válido."}, Mensajes)
        Assert.Empty(Directory.GetFiles(Carpeta))
        Assert.False(File.Exists(Path.GetFullPath(Path.Combine(Path.GetTempPath(), "../fuera.pdf"))))
    End Sub

End Class
