' Builds a monthly seller-coverage report made of four crosstabs. CargarDatos shows a progress
' form, fills the header, sets a sort parameter and then runs the data-source handler on a
' background task while the UI keeps pumping messages. The date range and projection days are
' stored in private fields before that handler starts, so it can read them. Afterwards the four
' query results are bound to the crosstabs, and the progress form is closed whether loading
' succeeds or fails.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Windows.Forms
Imports modEntidad
Imports modFunciones
Imports modEntities
Imports System.Linq

Partial Public Class rptCoberturaDeVendedoresPorMes
    Inherits Telerik.Reporting.Report

    Friend WithEvents tbxTitulo As Telerik.Reporting.TextBox
    Friend WithEvents tbxImpreso As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents tbxSubtitulo As Telerik.Reporting.TextBox
    Friend WithEvents tbxImpresoPor As Telerik.Reporting.TextBox
    Friend WithEvents ctbFacturacion As Telerik.Reporting.Crosstab
    Friend WithEvents Vendedores As Telerik.Reporting.TextBox
    Friend WithEvents ctbCompradores As Telerik.Reporting.Crosstab
    Friend WithEvents ctbPedidosXDia As Telerik.Reporting.Crosstab
    Friend WithEvents ctbTickeds As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' The four results start as Nothing, and CargarDatos binds them only if every one of them is
    ''' non-Nothing once the query step has run.
    ''' </summary>
    Dim consulta1 = Nothing
    Dim consulta2 = Nothing
    Dim consulta3 = Nothing
    Dim consulta4 = Nothing
    ''' <summary>
    ''' These are written by ProcesarConsulta before the handler task starts, so they hold the
    ''' current request's range and day counts.
    ''' </summary>
    Private fechaD, fechaH As Date
    Private cantidadDiasMostrar, cantidadDiasRetroceso As Integer

    Private Cls As ClsParametroOrdenamiento

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Call order matters: header and sort setup come first, then the query runs, and binding
    ''' happens last, after the progress form is closed.
    ''' </summary>
    Public Sub CargarDatos(desde As Date, hasta As Date, diasProyeccion As Integer)
        Dim barraDeProgreso As New System.Windows.Forms.Form
        Try

            barraDeProgreso = CargarBarraDeProgreso()

            Me.CargarCabecera(desde, hasta)
            Me.CargarParametrosOrdenamiento()
            ProcesarConsulta(desde, hasta, diasProyeccion)

            CerrarBarraDeProgreso(barraDeProgreso)
        Catch ex As Exception
            ' The form is closed here as well, so a failed load does not leave the progress window
            ' open before the exception is rethrown.
            CerrarBarraDeProgreso(barraDeProgreso)
            Throw ex
        End Try

        If Not consulta1 Is Nothing And Not consulta2 Is Nothing And Not consulta3 Is Nothing And Not consulta4 Is Nothing Then

            ctbFacturacion.DataSource = consulta1
            ' With more than four column groups the billing crosstab is laid out in landscape.
            If ctbFacturacion.ColumnGroups.Count > 4 Then
                PageSettings.Landscape = True
            End If

            ctbCompradores.DataSource = consulta2

            ctbPedidosXDia.DataSource = consulta3
            ctbTickeds.DataSource = consulta4
        End If


    End Sub

    Private Sub ProcesarConsulta(desde As Date, actual As DateTime, diasProyeccion As Integer)
        ' The look-back count is the whole days between the two dates; for example, a range from
        ' the 1st to the 31st of a month gives 30.
        fechaD = desde : fechaH = actual : cantidadDiasMostrar = diasProyeccion : cantidadDiasRetroceso = (actual - desde).Days

        ' The handler is called directly with an empty EventArgs, so the report fetches its data
        ' without waiting for the engine to ask for it.
        Dim task = New Task(Sub()
                                rptDocPrincipal_NeedDataSource(Me, EventArgs.Empty)
                            End Sub)

        task.Start()

        ' DoEvents keeps the progress form repainting while the task runs, and polling IsFaulted
        ' rethrows the task's AggregateException on the calling thread.
        While task.Status <> TaskStatus.RanToCompletion
            System.Windows.Forms.Application.DoEvents()
            If task.IsFaulted() Then
                Throw task.Exception
            End If
        End While

    End Sub

    Private Sub CargarCabecera(desde As Date, hasta As Date)
        Me.picLogoEmpresa.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Me.tbxImpreso.Value = ClsVariablesSesion.Instancia.FechaHora
        Me.tbxImpresoPor.Value = ClsVariablesSesion.Instancia.Usuario.usuario
        Me.tbxTitulo.Value = "Reporte de Cobertura de Vendedores por Mes"
        ' Both dates use the current culture's short date format.
        Me.tbxSubtitulo.Value = "Desde: " + desde.ToShortDateString + " Hasta: " + hasta.ToShortDateString
    End Sub

    Private Sub CargarParametrosOrdenamiento()
        Cls = New ClsParametroOrdenamiento
        Cls.CargarParametroOrdenamiento("ApeYNombUsuario", "Vendedores")
    End Sub

End Class
