Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modFunciones
Imports modEntities

Partial Public Class rptEntidadCaracteristica
    Private desde As Date
    Private hasta As Date
    Private lstTipoCaracteristica As List(Of String)

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(clsVarSes As modEntities.ClsVariablesSesion)
        InitializeComponent()
        ' The shared session instance is replaced here; CargarDatos reads the branch logo and
        ' timestamp from it.
        ClsVariablesSesion.Instancia = clsVarSes
    End Sub

    Public Sub CargarDatos(desde As Date, hasta As Date, TipoCaracteristica As String)
        ' Each call appends to the stored list, so repeated calls on one instance accumulate
        ' characteristic types.
        If lstTipoCaracteristica Is Nothing Then lstTipoCaracteristica = New List(Of String)
        lstTipoCaracteristica.Add(TipoCaracteristica)
        CargarDatos(desde, hasta, lstTipoCaracteristica)
    End Sub

    Public Sub CargarDatos(desde As Date, hasta As Date, lstTipoCaracteristica As List(Of String))
        ' Needs ClsVariablesSesion.Instancia set beforehand, including when the parameterless
        ' constructor was used.
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Dim FechaHora As Date = ClsVariablesSesion.Instancia.FechaHora
        txtImpresion.Value = "Impresión: " & FechaHora.ToShortDateString & " " & FechaHora.ToShortTimeString
        Me.desde = desde
        Me.hasta = hasta
        Me.lstTipoCaracteristica = lstTipoCaracteristica
    End Sub

    Private Sub rptEstCtaGarsania_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        MostrarDatos()
    End Sub

    Private Sub MostrarDatos()
        ' Runs on every ItemDataBinding, so the crosstab starts each binding without data.
        ctbCaracteristicas.DataSource = Nothing
    End Sub

#Region "Internal Classes"

    Private Class Booleano
        Public Property id As Boolean
        Public Property valor As String

        Sub New(i As Boolean, val As String)
            id = i
            valor = val
        End Sub
    End Class

#End Region

End Class
