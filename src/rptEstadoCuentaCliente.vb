Imports modEntities
Imports modFunciones

Partial Public Class rptEstadoCuentaCliente

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' This replaces the shared session instance, so every later reader of Instancia sees
    ''' clsVarSes.
    ''' </summary>
    Public Sub New(clsVarSes As modEntities.ClsVariablesSesion)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        modEntities.ClsVariablesSesion.Instancia = clsVarSes

    End Sub

    Public Sub CargarDatos(desde As Date, hasta As Date, cliente As cliente)

        ' Imagen de la sucursal
        Me.picLogoEmpresa.Value = FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        ' Intervalo de fechas
        Me.txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbCrLf
        ' The client name follows the line break, so it prints on the second line of the same
        ' header box.
        Me.txtFechas.Value &= "Cliente: " & cliente.AyN

        ' Fecha y hora de impresión
        Dim fechahora = modEntities.ClsVariablesSesion.Instancia.FechaHora
        ' The print time comes from the session's FechaHora, not from the local clock.
        Me.txtImpresion.Value = "Impresión: " & fechahora.ToShortDateString & " " & fechahora.ToShortTimeString

        ' -------------------------------------------------------------------------------------------------------------
        ' Para lograr hacer los reportes, necesitamos el Libro Diario, las Facturas y los Recibos.
        ' Primero llamamos al Libro Diario porque tiene los proceso_id
        ' Esos proceso_id los usaremos en un Linq para vincular las vistas de Factura y Recibo
        ' -------------------------------------------------------------------------------------------------------------
        ' Para un cliente seleccionado, obtenemos el estado de cuenta incluyendo cuando el saldo a la fecha de "Desde"
        Dim estado = oLibroDiario.FillByEstadoCuentaCliente(desde, hasta, cliente.id, Nothing)

        Dim saldo_anterior_list As New List(Of oLibroDiario)
        saldo_anterior_list = oLibroDiario.FillSaldoEstadoCuentaCliente(desde, cliente.id, Nothing).ToList

        If saldo_anterior_list.Count > 0 Then
            Me.txtSaldo.Value = String.Format("{0:C2}", saldo_anterior_list.First.v_Importe)
            ' The footer TOTAL adds this parameter to sum(importe), so it must be set before
            ' rendering. With a prior balance of 100 and amounts 50 and -30 (debe minus
            ' haber), the total is 120.
            Me.ReportParameters("saldoAnterior").Value = saldo_anterior_list.First.v_Importe
        Else
            Me.txtSaldo.Value = String.Format("{0:C2}", 0)
            ' With no prior balance row, zero keeps the footer total equal to the sum of the
            ' listed amounts.
            Me.ReportParameters("saldoAnterior").Value = 0
        End If

        ' Everything below needs at least one ledger line. With none, no data source is set.
        If estado.Count > 0 Then
            Dim proceso_ids = estado.Select(Function(l) l.proceso_id).ToList
            Dim facturas = factura.FillListByProcesoIds(proceso_ids, modEntities.ClsVariablesSesion.Instancia.getConn)
            Dim recibos = recibo.FillListByProcesoIds(proceso_ids, modEntities.ClsVariablesSesion.Instancia.getConn)
            Dim procesos = proceso.FillListByProcesoIds(proceso_ids, modEntities.ClsVariablesSesion.Instancia.getConn)

            ' Acá obtenemos las facturas y los recibos
            Dim linesfacts = (From l In estado
                              Join f In facturas On l.proceso_id Equals f.proceso_id
                              Select New FilaMovimientoCliente(Of Integer, Date, String, String, String, Decimal, Date, String)(
                                    l.id, l.Fecha,
                                    f.vAbreviacionTipoFac & "-" & f.tipo,
                                    f.nro_factura,
                                    l.cuota_cuotas,
                                    l.debe - l.haber,
                                    l.vencimiento,
                                    f.observacion
                                    )).Union(
                              (From l In estado
                               Join r In recibos On l.proceso_id Equals r.proceso_id
                               Select New FilaMovimientoCliente(Of Integer, Date, String, String, String, Decimal, Date, String)(
                                    l.id, l.Fecha,
                                    "Re-" & r.tipo,
                                    r.nro_recibo,
                                    l.cuota_cuotas,
                                    l.debe - l.haber,
                                    l.vencimiento,
                                    r.observaciones
                                    ))).ToList

            ' Acá obtenemos procesos que no sean facturas ni recibos
            Dim linesproc = (From l In estado
                             Where Not linesfacts.Exists(
                                Function(x)
                                    ' Ledger lines already matched to an invoice or receipt are
                                    ' skipped by ledger id, so linesfacts must be built first and
                                    ' each line lands in one list only.
                                    Return x.id = l.id
                                End Function)
                             Join p In procesos On l.proceso_id Equals p.id
                             Select New FilaMovimientoCliente(Of Integer, Date, String, String, String, Decimal, Date, String)(
                                    l.id, l.Fecha,
                                    p.v_CategoriaNombre,
                                    "",
                                    l.cuota_cuotas,
                                    l.debe - l.haber,
                                    l.vencimiento,
                                    ""
                                    )).ToList

            Dim lin_ordenada = linesproc.Union(linesfacts)

            ' Al final todas las lineas las mostramos ordenadas por Fecha
            Me.DataSource = (From lin In lin_ordenada Order By lin.Fecha).ToList

        End If

    End Sub

End Class
