' Builds a report of credit-note reasons and quantities by driver and zone, with delivery
' percentages. CargarDatos fills the header, runs the query on a background task while the calling
' thread keeps pumping window messages, then binds the shared return list to both crosstabs. The
' Shared helpers read lstCZ and lstDevoluciones, so they give meaningful results only after the
' query has filled those lists.
Option Compare Text
Imports modEntities
Imports modFunciones

Partial Public Class rptInformeMotivosNCporVendedorCantidad
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Waits by spinning on DoEvents so the progress form keeps repainting; a faulted task has its
    ''' AggregateException rethrown, which ends the wait.
    ''' </summary>
    Private Sub ProcesarConsulta(desde As Date, hasta As Date)
        Dim tkBuscarRegistros As New Task(Sub() Me.ProcesarLaConsulta(desde, hasta))
        tkBuscarRegistros.Start()
        'Controlo la interfaz de usuario
        Do Until tkBuscarRegistros.Status = TaskStatus.RanToCompletion
            System.Windows.Forms.Application.DoEvents()
            If tkBuscarRegistros.IsFaulted Then
                Throw tkBuscarRegistros.Exception
            End If
        Loop
    End Sub
    Public Sub CargarDatos(desde As Date, hasta As Date)

        Dim frmCarga As New Form
        ' The progress form is closed on both the success and the error path, so a failing query
        ' does not leave it open.
        Try
            'Cargo el formulario de carga
            frmCarga = FuncUtiles.CargarBarraDeProgreso()

            Call CargarCabecera(desde, hasta)
            Call ProcesarConsulta(desde, hasta)

            'Quito el formulario de progreso
            Call FuncUtiles.CerrarBarraDeProgreso(frmCarga)
        Catch ex As Exception
            'Quito el formulario de progreso 
            Call FuncUtiles.CerrarBarraDeProgreso(frmCarga)
            Throw ex
        End Try

        ' The crosstabs are bound only when the query produced a list.
        If lstDevoluciones IsNot Nothing Then
            Me.ctCantidades.DataSource = lstDevoluciones
            Me.ctPromedios.DataSource = lstDevoluciones
        End If
    End Sub

    Public Shared Function getCantidadAEntregar(zona_id, chofer_id) As Decimal

        Dim CantAEntregar As Decimal
        ' Both ids must be positive to look up a single driver-zone pair. A pair with no entry
        ' counts as 0 to deliver. The parameters are untyped, so these comparisons are late-bound.
        If chofer_id > 0 And zona_id > 0 Then
            Dim zona As chofer_zona = lstCZ.Find(Function(x) x.chofer_id = CInt(chofer_id) And x.zona_id = CInt(zona_id))
            If zona IsNot Nothing Then
                CantAEntregar = zona.a_entregar
            Else
                CantAEntregar = 0
            End If
        Else
            ' With no driver or no zone, this sums every pair whose driver and zone appear together
            ' in some return. For returns (driver 1, zone 5) and (driver 2, zone 7), only those two
            ' pairs are counted.
            CantAEntregar = lstCZ.FindAll(Function(x) lstDevoluciones.Exists(Function(y) y.chofer_id = x.chofer_id AndAlso y.zona_id = x.zona_id)).Sum(Function(x) x.a_entregar)
        End If
        Return CantAEntregar
    End Function

    Public Shared Function getPorcentajeEntregado(zona_id, chofer_id, cantDevuelta) As Decimal
        Dim porcentaje As Decimal
        Dim CantAEntregar As Decimal = getCantidadAEntregar(zona_id, chofer_id)
        ' The result is a fraction, not a percentage. With 40 to deliver and 10 returned, (40 -
        ' 10) / 40 = 0.75. Zero to deliver yields 0 instead of dividing by zero.
        Dim cantidadEntregados = CantAEntregar - cantDevuelta

        If CantAEntregar = 0 Then
            porcentaje = 0
        Else
            porcentaje = cantidadEntregados / CantAEntregar
        End If

        Return porcentaje
    End Function

    Public Shared Function getPorcentajeEntregadoChofer(chofer_id, cantDevuelta) As Decimal
        Dim porcentaje As Decimal
        Dim listaZonas As List(Of chofer_zona) = lstCZ.FindAll(Function(x) x.chofer_id = chofer_id)
        Dim CantAEntregar As Integer
        If listaZonas IsNot Nothing Then
            ' Adds the amounts over every zone of the driver and rounds the sum with CInt. Zones
            ' with 30 and 20 and 5 returned give 45 / 50 = 0.9.
            CantAEntregar = CInt(listaZonas.Sum(Function(x) x.a_entregar))
        End If
        Dim cantidadEntregados = CantAEntregar - cantDevuelta

        If CantAEntregar = 0 Then
            porcentaje = 0
        Else
            porcentaje = cantidadEntregados / CantAEntregar
        End If

        Return porcentaje
    End Function

    ''' <summary>
    ''' Fills the header from session values, with the date range shown in short date format.
    ''' </summary>
    Private Sub CargarCabecera(desde As Date, hasta As Date)
        'Titulo
        Me.tbxTitulo.Value = "Listado de Motivos y Cantidades de Notas de Crédito por Repartidor-Zona"
        'Logo
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        'Caja de fecha/hora impreso
        Me.tbxImpreso.Value = ClsVariablesSesion.Instancia.FechaHora
        'Caja del usuario que genero la impresion
        Me.tbxImpresoPor.Value = ClsVariablesSesion.Instancia.Usuario.usuario
        ''Subtitulo
        Me.tbxSubtitulo.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString
    End Sub

    ' añado class devolucion para poder agrupar
    Public Class devolucion
        ''' <summary>
        ''' One grouped return row bound to both crosstabs, matched to chofer_zona by chofer_id and
        ''' zona_id.
        ''' </summary>
        Public Property zona_id As Integer
        Public Property chofer_id As Integer
        Public Property nombre_zona As String
        Public Property nombre_chofer As String
        Public Property subTotal As Decimal
        Public Property cantidadDevuelta As Integer
        Public Property motivo_id As Integer
        Public Property motivos As String
    End Class

    ''' <summary>
    ''' Amount to deliver for one driver-zone pair, used as the denominator of the delivery
    ''' fractions.
    ''' </summary>
    Public Class chofer_zona
        Public Property chofer_id As Integer
        Public Property zona_id As Integer
        Public Property a_entregar As Decimal
    End Class
End Class
