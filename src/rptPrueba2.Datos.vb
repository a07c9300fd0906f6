' Loads data for a Telerik crosstab report while keeping the window responsive, and builds the
' balance rows and header it shows. CargarDatos opens a progress form, runs the query on a
' background task through ProcesarConsulta, and closes the form whether the query succeeds or
' fails. AgregarSaldo turns balance entries into one journal row per base currency, dated just
' outside the requested range.
Imports System.Drawing
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones

Partial Public Class rptPrueba2
    Inherits Telerik.Reporting.Report

    Dim consulta As Object = Nothing

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub CargarDatos()
        Dim fLoading As Form = New Form
        Dim datasource As Object = Nothing
        Try
            fLoading = CargarBarraDeProgreso()

            ProcesarConsulta()

            CerrarBarraDeProgreso(fLoading)
        Catch ex As Exception
            ' Closes the progress form before rethrowing, so a failed query does not leave it
            ' open.
            CerrarBarraDeProgreso(fLoading)
            Throw ex
        End Try
        If datasource IsNot Nothing Then
            Crosstab1.DataSource = datasource
        End If
    End Sub
#Region "Procesamiento BD"

    Private Sub ProcesarConsulta()
        Dim t As New Task(AddressOf EjecutarConsulta)
        t.Start()
        ' Polls the task instead of blocking on it, so DoEvents keeps the progress form painting;
        ' a faulted task rethrows its AggregateException here.
        While t.Status <> TaskStatus.RanToCompletion
            Application.DoEvents()
            If t.IsFaulted Then Throw t.Exception
        End While
    End Sub
#End Region

    Private Sub AgregarSaldo(ByVal lstLD As List(Of libro_diario), ByVal lstSaldo As List(Of libro_diario), ByVal posterior As Boolean, ByVal lstProcesos As List(Of proceso), ByVal desde As Date, ByVal hasta As Date)
        ' Ensures the list holds a proceso with id 0, the proceso_id given to every row built
        ' below.
        If Not lstProcesos.Exists(Function(x) x.id = 0) Then lstProcesos.Add(New proceso)
        ' Sums v_Importe per base currency, keeping the group's first entry for its sucursal.
        Dim operaciones = From reg In lstSaldo
                          Group By reg.Moneda.v_Base_o_Moneda.id Into Group
                          Select New With {.First = Group.First, .v_Importe = Group.Sum(Function(x) x.v_Importe)}

        For Each reg In operaciones.ToList
            Dim ld As New libro_diario
            With ld
                .id = 0
                .proceso_id = 0
                .sucursal_id = reg.First.sucursal_id
                .moneda_id = reg.First.Moneda.v_Base_o_Moneda.id
                ' A sum of 150 goes to debe as 150; a sum of -40 goes to haber as 40; zero lands
                ' in haber as 0.
                If reg.v_Importe > 0 Then
                    .debe = reg.v_Importe
                    .haber = 0
                Else
                    .haber = reg.v_Importe * -1
                    .debe = 0
                End If
                ' Dates the row the day after hasta or the day before desde, so it falls outside
                ' the range.
                If posterior Then
                    .vencimiento = hasta.Date.AddDays(1)
                    .comprobante = " Posterior"
                Else
                    .vencimiento = desde.Date.AddDays(-1)
                    .comprobante = " Saldo Anterior"
                End If
            End With
            lstLD.Add(ld)
        Next
    End Sub
    Private Sub CargarCabecera(desde As Date, hasta As Date)
        picLogoEmpresa.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        tbxImpreso.Value = CStr(ClsVariablesSesion.Instancia.FechaHora)
        tbxImpresoPor.Value = ClsVariablesSesion.Instancia.Usuario.usuario
        tbxSubtitulo.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString
    End Sub
    Private Sub CargarParametrosOrdenamiento()
        Cls = New ClsParametroOrdenamiento
        Cls.CargarParametroOrdenamiento("fecha", "Fecha")
        Cls.CargarParametroOrdenamiento("cliente", "Cliente")
    End Sub

    Private Sub Crosstab1_ItemDataBinding(sender As Object, e As EventArgs) Handles Crosstab1.ItemDataBinding

    End Sub
End Class
