' Loads purchase orders for a date range and builds the report header from session and parameter
' data. CargarDatos must run first: it stores the range, fetches orders through
' ordencompra.FillListWithFactura, then calls TraerObjetosRelacionados. ArmarCabecera later reads
' that range and the "Sucursal" report parameter.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports modEntities
Imports modFunciones
Partial Public Class rptDiferenciasEntreCompraEfectivaYOrdenCompra
    Inherits Telerik.Reporting.Report

    Private mostrarComboSuc As Boolean = False
    Private lstOC As New List(Of ordencompra)
    Private lstOCL As New List(Of ordencompra_linea)
    Private lstF As New List(Of factura)
    Private lstFL As New List(Of factura_linea)
    Private lstFI As New List(Of factura_impuesto)
    Public Sub New(variableSesion As ClsVariablesSesion)
        MyBase.New()
        InitializeComponent()
        ClsVariablesSesion.Instancia = variableSesion
    End Sub
    Public Sub CargarDatos(desde As Date, hasta As Date, Optional mostrarComboSuc As Boolean = False)
        ' Falls back to an empty configuration when no form name matches, so later code never sees
        ' Nothing.
        fconf = ClsEnumerados.Instancia.lstFormularioConfiguracion.Find(Function(x) x.nombre_form.ToUpper = NombreBase.ToUpper)
        If fconf Is Nothing Then
            fconf = New formulario_configuracion
        End If
        Me.mostrarComboSuc = mostrarComboSuc
        Me.desde = desde
        Me.hasta = hasta
        Me.lstOC = ordencompra.FillListWithFactura(ClsVariablesSesion.Instancia.getConn, 0, desde, hasta)
        TraerObjetosRelacionados()
    End Sub
    Private Sub ArmarCabecera()
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtFechaImpresion.Value = String.Format("{0:g}", ClsVariablesSesion.Instancia.FechaHora)
        ' The Sucursal parameter arrives as a multi-value object array, and each element is cast
        ' to a branch ID.
        Dim ids = (CType(Me.ReportParameters("Sucursal").Value, Object()).Select(Function(s) CType(s, Integer))).ToList
        Dim sucs As String = ""
        For Each item In ClsEnumerados.Instancia.lst_Sucursal.FindAll(Function(x) ids.Contains(x.ID))
            sucs += item.nombre & " - "
        Next
        ' Strips the trailing " - ", e.g. "Centro - Norte - " becomes "Centro - Norte"; with no
        ' matching branches nothing is removed.
        If sucs.Trim.Length > 3 Then
            sucs = sucs.Remove(sucs.Length - 3)
        End If
        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString

        txtFechas.Value &= vbNewLine & sucs

    End Sub
End Class
