' Builds a Telerik report of supplier benefit orders due within a date range. CargarDatos fills
' the header logo, date range and print time, loads the orders, and, when any exist, adds
' withholding amounts to each order before binding the list. The second constructor replaces the
' shared session instance that both methods read.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modEntities.ClsVariablesSesion
Imports modFunciones.FuncUtiles
Imports modEntities.ClsMain
Imports MySql.Data.MySqlClient
Public Class rptCuentasAPagarComisiones
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(ClsVarSess As ClsVariablesSesion)
        InitializeComponent()
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub
    Public Sub CargarDatos(desde As Date, hasta As Date, Optional conciliados As Boolean? = Nothing, Optional Real As Boolean? = Nothing)

        Me.picLogoEmpresa.Value = Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Me.txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbCrLf
        Dim dt As Date = modEntities.ClsMain.FechaHora
        Me.txtImpresion.Value = "Impresión: " & dt.ToShortDateString & " " & dt.ToShortTimeString
        Dim Lista As List(Of oOrdenBeneficioProveedor) = oOrdenBeneficioProveedor.FillPorVencimiento(desde, hasta, conciliados, Real)
        ' With no orders a warning is shown, but the empty list is still bound, so the report
        ' renders with no rows.
        If Lista.Count = 0 Then
            MessageBox.Show("No se encontraron ordenes de beneficio que venzan en el período indicado.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.DataSource = Lista
            Exit Sub
        End If
        CalcularRetenciones(Lista)
        Me.DataSource = Lista
    End Sub

    Private Sub CalcularRetenciones(lst As List(Of oOrdenBeneficioProveedor))
        If cfg_Configuracion.Param_ES_AGENTE_DE_RETENCION = True Then
            For Each o In lst
                ' Orders with a non-positive alSocio amount, and suppliers not found (id 0), get
                ' no withholding.
                If o.alSocio <= 0 Then Continue For
                Dim Prov As New proveedor
                Prov.FillByproveedor(o.proveedor_id, ClsVariablesSesion.Instancia.getConn)
                If Prov.id = 0 Then Continue For
                ' Option Compare Text makes this comparison case-insensitive.
                Dim ConImp As Boolean = (Prov.condimpgan = "SI")

                For Each ja As modEntities.retencion In Prov.RetencionesAsignadas()
                    ' Each withholding is rounded before it is added. For example, 12.346 and
                    ' 3.333 add 12.35 and 3.33, for a total of 15.68.
                    o.retenciones += Math.Round(ja.CalcularImporte(o.alSocio, ConImp, 0D, 0D), 2)
                Next

            Next

        End If

    End Sub

End Class
