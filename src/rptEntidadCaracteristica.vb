' Fills a Telerik report that lists the characteristics of the chosen types held by each entity.
' CargarDatos must run before binding. It sets the logo and print stamp from the session singleton
' and stores the type list, which the ItemDataBinding handler later passes to the query feeding
' the table.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modFunciones
Imports modEntities

Partial Public Class rptEntidadCaracteristica
    Private desde As Date
    Private hasta As Date
    ''' <summary>
    ''' The single-type CargarDatos adds to this list on each call, so calling it with "A" and then
    ''' "B" leaves {"A","B"}.
    ''' </summary>
    Private lstTipoCaracteristica As List(Of String)

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(clsVarSes As modEntities.ClsVariablesSesion)
        InitializeComponent()
        ' Replaces the shared session instance that CargarDatos and the query read later.
        ClsVariablesSesion.Instancia = clsVarSes
    End Sub

    Public Sub CargarDatos(desde As Date, hasta As Date, TipoCaracteristica As String)
        If lstTipoCaracteristica Is Nothing Then lstTipoCaracteristica = New List(Of String)
        lstTipoCaracteristica.Add(TipoCaracteristica)
        CargarDatos(desde, hasta, lstTipoCaracteristica)
    End Sub

    Public Sub CargarDatos(desde As Date, hasta As Date, lstTipoCaracteristica As List(Of String))
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Dim FechaHora As Date = ClsVariablesSesion.Instancia.FechaHora
        txtImpresion.Value = "Impresión: " & FechaHora.ToShortDateString & " " & FechaHora.ToShortTimeString
        Me.desde = desde
        Me.hasta = hasta
        Me.lstTipoCaracteristica = lstTipoCaracteristica
    End Sub

    ''' <summary>
    ''' The query runs at bind time, so it uses whatever CargarDatos last stored.
    ''' </summary>
    Private Sub rptEstCtaGarsania_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        MostrarDatos()
    End Sub

    ''' <summary>
    ''' If the list is Nothing, an empty list is sent. NULLIF drops an empty first name, so apellido
    ''' "A" with nombre "" shows "A" rather than "A, ".
    ''' </summary>
    Private Sub MostrarDatos()
        ' The characteristics of the chosen types that the entities carry, one row each.
        ctbCaracteristicas.DataSource = Mapeo.Tabla(ClsVariablesSesion.Instancia.getConn, "SELECT CONCAT_WS(', ', e.apellido, NULLIF(e.nombre, '')) AS Entidad, c.tipo AS Tipo, c.descripcion AS Caracteristica" &
            " FROM entidad_caracteristica ec JOIN entidad e ON e.id = ec.entidad_id JOIN caracteristica c ON c.id = ec.caracteristica_id WHERE c.tipo IN (@p0) ORDER BY Entidad, e.id, c.tipo, c.descripcion", If(lstTipoCaracteristica, New List(Of String)))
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
