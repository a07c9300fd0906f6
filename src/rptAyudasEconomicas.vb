' Builds a report of economic aid records granted between two dates, optionally limited to budgets
' or loans. CargarDatos reads the session's branch logo and connection, loads the aid records and
' then their related entities, and fills the choices for the paid and seller report parameters. It
' then binds a joined projection of both lists to the crosstab. The session instance must be set,
' for example through the session constructor, before CargarDatos runs.
Imports modEntities.ClsMain
Imports modEntidad.FrmEntidades
Imports modFunciones.FuncUtiles
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptAyudasEconomicas
    Inherits Telerik.Reporting.Report

    Friend WithEvents ctbAyudas As Telerik.Reporting.Crosstab
    Friend WithEvents txtFechaHora As Telerik.Reporting.TextBox
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtHasta As Telerik.Reporting.TextBox
    Friend WithEvents txtDesde As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Three states: True means budgets only, False means loans only, Nothing means both. The value
    ''' picks the title and is passed unchanged to the record filter.
    ''' </summary>
    Private presupuestos As Boolean?
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(ClsVarSess As modEntities.ClsVariablesSesion)
        InitializeComponent()
        ' This replaces the shared session instance, so every other reader of Instancia sees it as
        ' well.
        modEntities.ClsVariablesSesion.Instancia = ClsVarSess

    End Sub
    ''' <summary>
    ''' Pairs a Boolean value with a display label so the parameter's AvailableValues can bind to id
    ''' and valor.
    ''' </summary>
    Private Class Booleano
        Public Property id As Boolean
        Public Property valor As String
        Public Sub New(i As Boolean, val As String)
            id = i
            valor = val
        End Sub
    End Class
    Public Sub CargarDatos(desde As Date, hasta As Date, Optional presupuestos As Boolean? = False)
        PicLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtFechaHora.Value = FechaHora
        txtDesde.Value = desde.Date
        txtHasta.Value = hasta.Date
        Me.presupuestos = presupuestos
        ' With a Nothing value, both this test and the ElseIf comparison evaluate to Nothing,
        ' which counts as false, so only the Else branch applies. The paid filter is hidden for
        ' budgets.
        If presupuestos Then
            txtTitulo.Value = "Presupuestos Otorgados por Fecha"
            ReportParameters("parPagado").Visible = False
        ElseIf presupuestos = False Then
            txtTitulo.Value = "Préstamos Otorgados por Fecha"
        Else
            txtTitulo.Value = "Presupuestos y Préstamos Otorgados por Fecha"
        End If
        ' The report name follows whichever title was chosen.
        Name = txtTitulo.Value
        Dim listAyu = New List(Of modEntities.ayuda_economica)
        Dim listEnt = New List(Of modEntities.entidad)
        listAyu = modEntities.ayuda_economica.FillListByFilter(
           modEntities.ClsVariablesSesion.Instancia.getConn,
           desde,
           hasta,
           Date.MinValue,
           Date.MinValue,
           0,
           Me.presupuestos,
           Nothing)
        ' Entity ids are deduplicated so each entity is fetched only once, even when it has many
        ' aid records.
        listEnt = modEntities.entidad.FillListByEntidadIds(listAyu.Select(Function(a) a.entidad_id).Distinct.ToList, modEntities.ClsVariablesSesion.Instancia.getConn)
        With ReportParameters("parPagado")
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "valor"
            Dim list = New List(Of Booleano)
            list.Add(New Booleano(True, "Pagado"))
            list.Add(New Booleano(False, "No Pagado"))
            .AvailableValues.DataSource = list
            ' Both values start selected, so paid and unpaid records show until the user narrows
            ' the filter.
            .Value = list.Select(Function(l) l.id).ToList
        End With
        With ReportParameters("parVendedor")
            .AvailableValues.ValueMember = "usuario_id"
            .AvailableValues.DisplayMember = "usuario"
            ' Yields one choice per usuario_id, labelled with the user name taken from the first
            ' record in that group.
            .AvailableValues.DataSource = (From l In listAyu Group By l.usuario_id Into Group Select Group.First.usuario_id, Group.First.Usuario.usuario).ToList
            ' Every seller found in the loaded records starts selected.
            .Value = (From l In listAyu Group By l.usuario_id Into Group Select Group.First.usuario_id).ToList
        End With
        With ctbAyudas
            ' The inner join drops any aid whose entity was not returned. Annulled records
            ' (proceso_anula_id other than 0) keep their row, but their amounts become 0. The xp
            ' column shows "X" for a budget; otherwise it shows "P" when paid and is empty when
            ' not. For example, presupuesto False with vPagado True gives "P".
            .DataSource = (From a In listAyu Join e In listEnt On a.entidad_id Equals e.id Select fecha = a.fecha, id = a.id, nro_documento = e.nro_documento, ayn = e.AyN, usuario = a.Usuario.usuario, nro_ayuda_economica = a.nro_ayuda_economica, proceso_anula = a.proceso_anula_id, neto = If(a.proceso_anula_id = 0, a.neto, 0), tc = If(a.proceso_anula_id = 0, a.vTotalCancelaciones, 0), presupuesto = a.presupuesto, nr = If(a.proceso_anula_id = 0, a.vNetoRenovaciones, 0), gs = If(a.proceso_anula_id = 0, a.vTotalGastos, 0), v_Monto = If(a.proceso_anula_id = 0, a.v_Monto, 0), v_TotalConInteres = If(a.proceso_anula_id = 0, a.v_TotalConInteres, 0), cs = If(a.proceso_anula_id = 0, a.vGastosCuotas, 0), xp = If(a.presupuesto, "X", If(a.vPagado, "P", "")), vPagado = a.vPagado, formapago = a.v_FormaPago, usuario_id = a.usuario_id).ToList
        End With
    End Sub

End Class
