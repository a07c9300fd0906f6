' Gathers and binds the data for a detailed general sales report. CargarDatos must run first: it
' fills the header texts, sets the default branch parameter, stores the date range, seller and
' conciliation filter, and shows the test table only to superusers. On each ItemDataBinding the
' result lists are cleared, ProcesarVentas and then ProcesarRecaudacion run, and their registro
' lists become the data sources of three report tables.
Imports modEntities
Imports modFunciones

Partial Public Class rptGralVentasDet
    Inherits Telerik.Reporting.Report

    Dim lstCtasPagos As New List(Of cuenta)
    Dim lstCtasCtaCte As New List(Of cuenta)
    Dim lstCtasInteresesTarj As New List(Of cuenta)
    Dim lstCtasComVale As New List(Of cuenta)
    Dim lstCtasVtas As New List(Of cuenta)
    Dim lstCtasCostos As New List(Of cuenta)
    Dim lstCtasImpuestos As New List(Of cuenta)
    Dim lstCtasRubros As New List(Of cuenta)
    Dim lstCtasFornit As New List(Of cuenta)
    Dim lstCtasBon As New List(Of cuenta)
    Dim lstCtasRec As New List(Of cuenta)
    Dim lstCtasConcepto As New List(Of cuenta)
    Dim lstCtasChequeRech As New List(Of cuenta)
    Dim lstCtasChequeCamb As New List(Of cuenta)
    Dim lstCtasTrab As New List(Of cuenta)
    Dim lstCtasMat As New List(Of cuenta)

    ''' <summary>
    ''' Stays 0 when CargarDatos receives no seller.
    ''' </summary>
    Dim vendId As Integer = 0

    ''' <summary>
    ''' LimpiarTodo recreates these per-run lists before each binding, except lstOT, lstOM and
    ''' lstOPS.
    ''' </summary>
    Dim lstProcIds As New List(Of Integer)
    Dim lstLDVentas As New List(Of libro_diario)
    Dim lstFacturas As New List(Of factura)
    Dim lstOT As New List(Of orden_trabajo)
    Dim lstOM As New List(Of orden_material)
    Dim lstOPS As New List(Of orden_producto_stk)
    Dim lstVentasACredito As New List(Of Integer)
    Dim lstFacturasLineas As New List(Of factura_linea)
    Dim lstCDlineas As New List(Of cred_deb)
    Dim lstRegistro As New List(Of registro)
    Dim lstRegistroRec As New List(Of registro)

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(clsVarSes As ClsVariablesSesion)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ClsVariablesSesion.Instancia = clsVarSes

    End Sub

    Public Sub CargarDatos(desde As Date, hasta As Date, Optional vendedor As usuario = Nothing, Optional conciliados As Boolean? = Nothing)

        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtFechas.Value = "Desde: " + desde.ToShortDateString + " Hasta: " + hasta.ToShortDateString + vbCrLf

        If vendedor IsNot Nothing Then
            txtFechas.Value += "Usuario: " + vendedor.AyN + vbCrLf
        End If

        ' For the nullable flag, True adds no line. False makes Not conciliados True, so it adds
        ' "Operaciones de Prueba". Nothing makes both conditions Nothing, which If treats as
        ' false, so it adds "Todas las Operaciones".
        If conciliados = True Then
        Else
            If Not conciliados Then

                txtFechas.Value += vbCrLf + "Operaciones de Prueba"
            Else
                txtFechas.Value += vbCrLf + "Todas las Operaciones"
            End If
        End If

        Dim ahora = ClsVariablesSesion.Instancia.FechaHora
        txtImpresion.Value = "Impresión: " + ahora.ToShortDateString + " " + ahora.ToShortTimeString

        CrearParametros()

        If vendedor IsNot Nothing Then
            vendId = vendedor.id
        End If

        Me.desde = desde
        Me.hasta = hasta
        Me.conciliados = conciliados

        ' This table is bound to the same lstRegistro as ctbFacturacion.
        ctbPruebas.Visible = ClsVariablesSesion.Instancia.Usuario.superusuario

        Inicializar()

    End Sub

    Private Sub CrearParametros()
        ' The branch list is both the pick list and the source of the default value.
        With ReportParameters("parSucursales")

            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "nombre"
            .AvailableValues.DataSource = ClsVariablesSesion.Instancia.Empresa.Sucursales

            ' The default selection is an array holding only the ids of branches that match the
            ' session's current branch.
            .Value = ClsVariablesSesion.Instancia.Empresa.Sucursales.Where(Function(s) s.id = ClsVariablesSesion.Instancia.Sucursal.id).Select(Function(s) s.id).ToArray
        End With
    End Sub

    ''' <summary>
    ''' The account lists, the order lists and vendId are not reset here, so they keep their values
    ''' between bindings.
    ''' </summary>
    Private Sub LimpiarTodo()
        lstProcIds = New List(Of Integer)
        lstLDVentas = New List(Of libro_diario)
        lstFacturas = New List(Of factura)
        lstVentasACredito = New List(Of Integer)
        lstFacturasLineas = New List(Of factura_linea)
        lstCDlineas = New List(Of cred_deb)
        lstRegistro = New List(Of registro)
        lstRegistroRec = New List(Of registro)

    End Sub


    ''' <summary>
    ''' Clearing first keeps rows from an earlier binding out of the new output.
    ''' </summary>
    Private Sub rptGralVentas_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding

        LimpiarTodo()

        ProcesarVentas()

        ProcesarRecaudacion()

        ' ctbFacturacion and ctbPruebas show the same list, and ctbRecaudacion gets the separate
        ' collection list.
        ctbFacturacion.DataSource = lstRegistro
        ctbPruebas.DataSource = lstRegistro
        ctbRecaudacion.DataSource = lstRegistroRec

    End Sub

End Class
