' Fills the header of a stock analysis report; the constructor taking a session first registers it
' as the shared session, which MostrarCabecera later reads for the logo.
Option Compare Text

Imports modEntities
Imports modFunciones

Partial Public Class rptAnalisisDeStock
    Inherits Telerik.Reporting.Report

    Private lstProdStk As New List(Of producto_stk)
    Private lstProdSinStock As New List(Of producto)
    Private lstCompletoProd As New List(Of producto)
    Private lstPC As New List(Of producto_cantidad)
    Private lstProvSelec As New List(Of Integer)
    Dim ExisteTipoProdCalculoCodigo As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ClsVarSess As ClsVariablesSesion)
        InitializeComponent()
        ' Later reads of ClsVariablesSesion.Instancia, including the logo below, see this session.
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Private Sub MostrarCabecera(LstRubro As List(Of rubro), Suc As sucursal, Dep As deposito)
        fconf = ClsEnumerados.Instancia.lstFormularioConfiguracion.Find(Function(x) x.nombre_form.ToUpper = NombreBase.ToUpper)
        ' With no matching configuration an empty one is used, so fconf is never Nothing
        ' afterwards.
        If fconf Is Nothing Then
            fconf = New formulario_configuracion
        End If

        ' Logo comes from the session's branch, not from Suc.
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        sucursal_id = Suc.id

        Dim FechaHora As DateTime = ClsMain.FechaHora

        txtImpresion.Value = "Impresión: " & FechaHora.ToShortDateString & " " & FechaHora.ToShortTimeString
        txtSucursal.Value = String.Format("{0}", Suc.nombre)
        txtDeposito.Value = String.Format("Depósito: {0}", Dep.nombre)
    End Sub

End Class
