Option Compare Text

Imports modEntities

Partial Public Class rptMovimientosCtaCte
    Inherits Telerik.Reporting.Report

    Private lstLibroDiarioCC As List(Of libro_diario) = New List(Of libro_diario)
    Private lstDeudaCC As List(Of libro_diario) = New List(Of libro_diario)
    Private lstLibroDiarioCF As List(Of libro_diario) = New List(Of libro_diario)
    Private lstLibroDiarioSenia As List(Of libro_diario) = New List(Of libro_diario)
    Private lstProcesos As List(Of proceso) = New List(Of proceso)
    Private lstRecibos As List(Of recibo) = New List(Of recibo)
    Private lstFacturas As List(Of factura) = New List(Of factura)
    Private lstSucIds As List(Of Integer) = New List(Of Integer)
    Private lstCuentaCFIds As List(Of Integer) = New List(Of Integer)
    Private lstCuentaSeniaIds As List(Of Integer) = New List(Of Integer)

    Public Sub New()
        ' This call is required by the report designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Replaces the process-wide session instance, so every later reader of Instancia sees
    ''' clsVarSes rather than the previous session.
    ''' </summary>
    Public Sub New(ByVal clsVarSes As modEntities.ClsVariablesSesion)
        ' This call is required by the report designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        modEntities.ClsVariablesSesion.Instancia = clsVarSes

    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date,
                           ByVal cliente As cliente, ByVal Sucursal As sucursal,
                           Optional ByVal conciliado As Boolean? = Nothing, Optional ByVal mostrarTabMeses As Boolean = True)
        'Logo imágen
        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        Me.Name = "EstadoDeCuenta"

        Dim FechaHora As Date = modEntities.ClsVariablesSesion.Instancia.FechaHora
        txtImpresion.Value = "Impresión: " & FechaHora.ToShortDateString() & " " & FechaHora.ToShortTimeString()

        Me.DataSource = cliente

        Me.desde = desde
        Me.hasta = hasta
        Me.cliente = cliente
        Me.conciliado = conciliado

        ResetearVariablesGlobales()
        ' Saved before MostrarDatos may move ctbTodo up, so the designed position can be restored
        ' when the monthly table has data.
        topOrig = Me.ctbTodo.Top

        'Cuenta Corriente
        lstLibroDiarioCC = libro_diario.FillEstCtaCliFechaOperacion(cliente.id, desde, hasta, False, False, Nothing, Nothing, conciliado)

        ' An id above zero selects one branch; zero or less selects every branch of the session's
        ' company.
        If Sucursal.id > 0 Then
            lstSucIds.Add(Sucursal.id)
        Else
            lstSucIds.AddRange((From s In modEntities.ClsVariablesSesion.Instancia.Empresa.Sucursales Select s.id).ToList)
        End If


        ' More than one currency switches the page to landscape; a single currency keeps portrait.
        Me.PageSettings.Landscape = (modEntities.ClsEnumerados.Instancia.lst_Moneda.Count > 1)
        ctbMeses.Visible = mostrarTabMeses
        ' Must run last, because it reads desde, hasta, cliente, conciliado and lstSucIds set
        ' above.
        MostrarDatos()

    End Sub

    Private Sub MostrarDatos()
        Dim txt As String = ""

        For Each s As sucursal In modEntities.ClsEnumerados.Instancia.lst_Sucursal.FindAll(Function(x) lstSucIds.Contains(x.id))
            txt &= s.nombre & " - "
        Next


        ' Drops the trailing " - ", so "Centro - Norte - " becomes "Centro - Norte". When no
        ' branch matched, txt is empty and Remove is skipped, which avoids a negative index.
        If txt.Trim.Length > 3 Then txt = txt.Remove(txt.Length - 3)

        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString
        txtFechas.Value &= vbCrLf & txt

        Dim lstSuc = modEntities.ClsEnumerados.Instancia.lst_Sucursal.FindAll(Function(x) lstSucIds.Contains(x.id))
        ' This query is keyed by the client's entidad_id, while the other queries use cliente.id.
        lstDeudaCC = libro_diario.FillListByCuotasCliente(modEntities.ClsVariablesSesion.Instancia.getConn, cliente.entidad_id,
                                                    Nothing, Nothing, "", lstSuc, conciliado, Nothing, Nothing, Nothing, Nothing, True)

        ctbMeses.DataSource = lstDeudaCC

        ' With no monthly debt, the title is hidden and ctbTodo moves into its place to avoid a
        ' blank gap. Otherwise the saved position is restored.
        If ctbMeses.DataSource.count = 0 Then
            txtTitCtaCte.Visible = False
            Me.ctbTodo.Top = Me.txtTitCtaCte.Top
        Else
            txtTitCtaCte.Visible = True
            Me.ctbTodo.Top = topOrig
        End If

        ' These running totals are Shared, so every instance uses the same values. They restart at
        ' zero here, before CargarCrossTab uses them.
        _acumulado = 0
        _acumuladoCF = 0
        _acumuladoSenia = 0

        ' ToUpper is needed because Contains is case-sensitive even under Option Compare Text. Any
        ' aplicable containing "CLIENTE" qualifies.
        lstCuentaCFIds = (From X In modEntities.ClsEnumerados.Instancia.Formas_Pago
                          Where (X.tipo.ToUpper = "ANTICIPO" And X.aplicable.ToUpper.Contains("CLIENTE"))
                          Select X.cuenta_id).ToList

        lstLibroDiarioCF = libro_diario.FillListGenerico(ModEntities.ClsVariablesSesion.Instancia.getConn, lstCuentaCFIds, Nothing, Nothing,
                                                    cliente.id, Nothing, conciliado, Nothing, True, Nothing, Nothing,
                                                    Nothing, Nothing, "", False, Nothing, Nothing, lstSucIds)

        'LIBROS DIARIOS DE LAS SEÑAS
        Dim servId As String = parametro.GetValor("SERVICIO SENA", 1, "Servicio para tomar Señas")
        ' If the parameter is not numeric or the service is not found, lstLibroDiarioSenia keeps
        ' its current content, which is empty on a new instance.
        If IsNumeric(servId) Then
            Dim serv = ClsEnumerados.Instancia.lstServicio.Find(Function(x) x.id = CInt(servId))
            If (serv IsNot Nothing) Then

                lstCuentaSeniaIds = New List(Of Integer)
                lstCuentaSeniaIds.Add(serv.cuenta_id)

                lstLibroDiarioSenia = libro_diario.FillListGenerico(ModEntities.ClsVariablesSesion.Instancia.getConn, lstCuentaSeniaIds, Nothing, Nothing,
                                                            cliente.id, Nothing, conciliado, Nothing, True, Nothing, Nothing,
                                                            Nothing, Nothing, "", False, Nothing, Nothing, lstSucIds)

            End If
        End If

        'Procesos de la Cuenta Corriente
        Dim lstProcesoId As List(Of Integer) = (From x In lstLibroDiarioCC.Union(lstLibroDiarioCF).Union(lstLibroDiarioSenia)
                                                Select x.proceso_id).Distinct.ToList
        lstProcesos = proceso.FillListByProcesoIds(lstProcesoId, modEntities.ClsVariablesSesion.Instancia.getConn)

        'Facturas de los procesos visibles y Notas de Crédito de los procesos anulados sin migrar
        lstFacturas = factura.FillListByProcesoIds(lstProcesoId, modEntities.ClsVariablesSesion.Instancia.getConn)
        'Facturas que por casualidad se quedaron anuladas sin anular el proceso
        lstFacturas = lstFacturas.Union(factura.FillListByProcesoAnuladoIds(lstProcesoId, modEntities.ClsVariablesSesion.Instancia.getConn)).ToList
        'En caso de que se presenten más de una factura para un mismo proceso nos quedamos con una sola para que pueda ser vinculada al libro_diario por medio del proceso
        lstFacturas = (From f In lstFacturas
            Group By proceso_id = f.proceso_id Into Group _
            Select Group.First).ToList()

        'Recibos de los procesos visibles
        lstRecibos = recibo.FillListByProcesoIds(lstProcesoId, modEntities.ClsVariablesSesion.Instancia.getConn)
        'Recibos que se quedaron anulados sin anular el proceso
        lstRecibos = lstRecibos.Union(recibo.FillListByProcesoAnuladoIds(lstProcesoId, modEntities.ClsVariablesSesion.Instancia.getConn)).ToList
        'En caso de que se presenten más de un recibo para un mismo proceso nos quedamos con uno solo para que pueda ser vinculado al libro_diario por medio del proceso
        lstRecibos = (From r In lstRecibos
            Group By proceso_id = r.proceso_id Into Group _
            Select Group.First).ToList()

        ' Runs after the advance and deposit lists are loaded and the totals are reset.
        CargarCrossTab()

    End Sub

End Class
