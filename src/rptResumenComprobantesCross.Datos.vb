' Fills the report header (print time, branch, date range, logo) and then loads the report's data
' on a background task while a progress form stays responsive. CargarDatos must run before
' GetNombre, because it sets fconf, which GetNombre reads. Helper functions map comprobante types
' to grouped labels and look up point-of-sale numbers. Option Compare Text makes the string
' comparisons here case-insensitive, so "venta" also matches in getTipoComprobante.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports System.Linq
Imports modFunciones.FuncUtiles
Imports modEntities.ClsMain
Imports System.Threading.Tasks

Partial Public Class rptResumenComprobantesCross
    Inherits Telerik.Reporting.Report

    Dim fconf As modEntities.formulario_configuracion
    Private Const NombreBase As String = "rptResumenComprobantesCross"

    Friend WithEvents txtFechaImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtSucursal As Telerik.Reporting.TextBox
    Friend WithEvents txtHasta As Telerik.Reporting.TextBox
    Friend WithEvents txtDesde As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox

    Public Sub CargarDatos(desde As Date, hasta As Date, mostrarCostosRemitos As Boolean, Conci As Boolean?,
                           regReal As Boolean?, SucursalSeleccionada As sucursal, filtrarPorHora As Boolean, cajaId As Integer)

        ' The configuration is found by form name, ignoring case. An empty configuration stands in
        ' when none matches, so later fconf calls never hit Nothing.
        fconf = ClsEnumerados.Instancia.lstFormularioConfiguracion.Find(Function(x) x.nombre_form.ToUpper = NombreBase.ToUpper)
        If fconf Is Nothing Then
            fconf = New formulario_configuracion
        End If
        ' With no branch given, the session's branch is used for the title, the header and the
        ' load.
        If SucursalSeleccionada Is Nothing Then SucursalSeleccionada = ClsVariablesSesion.Instancia.Sucursal
        Name = "Resumen de Comprobantes " & SucursalSeleccionada.v_EmpresaSucursal
        txtFechaImpresion.Value = FechaHora.ToString("g")
        txtSucursal.Value = SucursalSeleccionada.v_EmpresaSucursal

        'agregado 03/01/2020
        If filtrarPorHora Then
            txtDesde.Value = desde.ToString("g")
            txtHasta.Value = hasta.ToString("g")
        Else
            txtDesde.Value = desde.ToShortDateString
            txtHasta.Value = hasta.ToShortDateString
        End If
        ' Maps the three-state flag to text for the loader: Nothing gives "AMBOS", True gives "SI"
        ' and False gives "NO".
        Dim Con As String
        If Conci Is Nothing Then
            Con = "AMBOS"
        Else
            If Conci Then
                Con = "SI"
            Else
                Con = "NO"
            End If
        End If
        ' "(TODAS)" (id 0) has no logo of its own, so it keeps the session branch's.
        picLogoEmpresa.Value = Bytes2Image(If(SucursalSeleccionada.id > 0, SucursalSeleccionada, ClsVariablesSesion.Instancia.Sucursal).pic_header_reporte)

        Dim frm As New Form
        Try
            frm = CargarBarraDeProgreso()
            Dim tarea As New Task(Sub()
                                      ' The loader receives Me so that it can fill this report
                                      ' from the background task.
                                      Dim Carga As New CargaComprobantes With {.desde = desde, .hasta = hasta, .conciliados = Con, .sucursalSeleccionada = SucursalSeleccionada, .regReal = regReal, .filtrarPorHora = filtrarPorHora, .cajaId = cajaId, .mostrarCostosRemitos = mostrarCostosRemitos, .reporte = Me}
                                      Carga.Cargar()
                                  End Sub)
            tarea.Start()
            ' DoEvents keeps the progress form painting while waiting. A faulted task rethrows its
            ' AggregateException, and the Catch closes the progress form before rethrowing.
            Do While tarea.Status <> TaskStatus.RanToCompletion
                Application.DoEvents()
                If tarea.IsFaulted Then
                    Throw tarea.Exception
                End If
            Loop
            CerrarBarraDeProgreso(frm)
        Catch ex As Exception
            CerrarBarraDeProgreso(frm)
            Throw ex
        End Try

    End Sub

    Private Function GetNombre(f As factura) As String
        Dim Entidad As String
        ' For non-client invoices, the name comes from fconf.GetString. It receives the entity's
        ' first supplier (Nothing if it has none), "Ver Proveedor" and the plain name.
        If f.visFcCliente Then
            Entidad = f.vEntidadApeYNom
        Else
            Entidad = fconf.GetString(f.Entidad.lst_Proveedor.FirstOrDefault, "Ver Proveedor", f.vEntidadApeYNom)
        End If
        Return Entidad
    End Function

    ''' <summary>
    ''' agregado 03/01/2020
    ''' </summary>
    Public Function getTipoComprobante(tipo As String) As String
        ' Sales share a group with debit notes, and purchases with purchase debit notes. For
        ' example, "ND COMPRA" gives "COMPRA/DEBITO", and "RECIBO" passes through unchanged.
        Select Case tipo
            Case "VENTA", "NOTA DE DEBITO"
                Return "VENTA/DEBITO"
            Case "COMPRA", "ND COMPRA"
                Return "COMPRA/DEBITO"
            Case Else
                Return tipo
        End Select
    End Function
    Private Function getPtoVtaNro(pto_vta_id As Integer) As String
        Dim pto_vta As pto_vta = ClsEnumerados.Instancia.lstPtoVta.Find(Function(x) x.id = pto_vta_id)
        ' An id not found in the list yields an empty string instead of an error.
        If pto_vta IsNot Nothing Then
            Return CerosAIzq(pto_vta.nro, 4, "0", True)
        Else
            Return ""
        End If
    End Function

    Private Class Orden
        Public Property id As String
        Public Property valor As String
        ''' <summary>
        ''' Both arguments accept any object and are converted to String on assignment.
        ''' </summary>
        Public Sub New(_id As Object, _valor As Object)
            Me.id = _id
            Me.valor = _valor
        End Sub
    End Class

End Class
