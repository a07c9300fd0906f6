' Fills the header and data of a receipts listing report for a date range. The constructor that
' takes session variables replaces the shared session instance, which CargarDatos then reads for
' the branch logo and today's date. CargarDatos shows a progress bar, sets the header text boxes
' and passes its filters to procesarConsulta.
Imports modEntities
Imports modFunciones.FuncUtiles
Imports System.Windows.Forms
Partial Public Class rptListadoRecibos
    Inherits Telerik.Reporting.Report

    Dim lst As New List(Of factura)
    Dim lstEnti As New List(Of entidad)
    Dim lstClientes As New List(Of cliente)
    Dim lstCCC As New List(Of cliente_cliente_cat)
    Dim lstPagos As New List(Of pago)
    Dim lstPagosRecibos As New List(Of pago)
    Dim lstRecibos as new List(of recibo)
    Dim lstReciboLinea as new List(Of recibo_linea)

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' This replaces the shared ClsVariablesSesion.Instancia, so it must run before CargarDatos
    ''' reads the logo and date from it.
    ''' </summary>
    Public Sub New(ClsVarSesion As ClsVariablesSesion)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Variables de sesión
        ClsVariablesSesion.Instancia = ClsVarSesion

    End Sub

    Public Sub CargarDatos(desde As Date, hasta As Date, fiscal As Boolean?, filtrarFechaFact As Boolean, Optional lstClienteCat As List(Of cliente_categoria) = Nothing)
        Try
            frmBP = CargarBarraDeProgreso()

            picLogoEmpresa.Value = Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
            txtFecha.Value = "Fecha de Impresión :" & ClsVariablesSesion.Instancia.FechaHoy.ToShortDateString()
            txtFechas.Value = "Desde: " & desde.ToShortDateString() & " Hasta: " & hasta.ToShortDateString() & vbCrLf

            procesarConsulta(desde, hasta, fiscal, filtrarFechaFact, lstClienteCat)
        Catch ex As Exception
            CerrarBarraDeProgreso(frmBP)
            ' When an exception wraps another one, the inner exception's message is shown, so the
            ' user sees the underlying cause.
            MessageBox.Show("Ha ocurrido un inconveniente." & vbCrLf & "Problema: " & If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message), "Advertencia", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
