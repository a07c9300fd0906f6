' Fills the crosstab of supplier debts. FiltrarDatos first picks the entities whose suppliers
' match the category report parameter. CargarCrosstab then builds one row per ledger entry of
' those entities, plus one hidden row per entity with advances, and binds the rows to
' ctbPresupuesto. getPendiente and getAnticipos work on the lstOP and lstAnt copies and remove
' what they sum. As a result, each payment order or advance is counted only once per entity. The
' Reglas region adds a hidden "parReglas" parameter and shows it only when an active rule set for
' "Cuentas a Pagar" has rules.
Option Compare Text

Imports System.Windows.Forms
Imports Telerik.ReportViewer.WinForms
Imports modEntities.ClsMain.CurrentReportViewer
Imports modSC = modReportes.My.Resources.strCommon
Imports modEntities
Imports modFunciones
Imports System.Data.Entity
Imports modReportes.ClsReglas
Imports modReportes.ClsReglas.Item
Imports Telerik.Reporting

Partial Public Class rptCuentasAPagar
    Inherits Telerik.Reporting.Report

    Private Sub FiltrarDatos(tabla As Processing.Table)
        ' Each selected category value is converted with CInt, so a value that cannot be converted
        ' throws here.
        Dim listaCat As List(Of Integer) = DirectCast(tabla.Report.Parameters("parCategoriaProv").Value, Array).Cast(Of Object)().Select(Function(c) CInt(c)).ToList
        Me.lstEntidadValidas = New List(Of entidad)
        For Each e As entidad In lstEntidadTodas
            ' A supplier with no category gets an empty placeholder category. The change stays on
            ' the shared entity objects, so later calls add none again.
            For Each p In e.lst_Proveedor
                If p.lst_ProveedorProveedorCategoria.Count = 0 Then
                    p.lst_ProveedorProveedorCategoria.Add(New proveedor_proveedor_categoria)
                End If
            Next
            ' First test: some supplier has a category whose vLstPadres contains a selected id.
            If e.lst_Proveedor.Exists(Function(p) p.lst_ProveedorProveedorCategoria.Exists(Function(pcc) pcc.Proveedor_categoria.vLstPadres.Exists(Function(c) listaCat.Contains(c.id))) Or p.lst_ProveedorProveedorCategoria.Count = 0) Then
                ' Second test: no supplier may lack a category whose own id is among the selected
                ' ids. Both tests must pass to keep the entity.
                If e.lst_Proveedor.Where(Function(ent) ent.lst_ProveedorProveedorCategoria.Find(Function(x) listaCat.Contains(x.proveedor_categoria_id)) Is Nothing).Count = 0 Then
                    Me.lstEntidadValidas.Add(e)
                End If
            End If
        Next
        ' A new list is built so that getAnticipos can remove entries from lstAnt while
        ' lstAntTodos stays whole for the next run.
        Me.lstAnt = (From a In lstAntTodos Select a).ToList
    End Sub

    Private Sub CargarCrosstab()
        Dim mFecha As Date = ClsMain.FechaHoy
        Dim UsaPagoPendiente As Boolean
        Dim pendientes = parametro.GetValor("USA PAGO PENDIENTE", "0", "Indica si el sistema trabaja con pagos pendientes. 1=SI / 0=NO", 0, ClsEnumerados.Acceso.Sistema, "INTERNO")
        ' The flag is true only when the stored value is numeric and equals "1". The default "0"
        ' leaves it false.
        If IsNumeric(pendientes) AndAlso pendientes = "1" Then
            UsaPagoPendiente = True
        End If
        ' A fresh copy is taken because getPendiente removes the orders it has summed from lstOP.
        Me.lstOP = (From tmp In lstOPOrig Select tmp).ToList

        ' Each entry's amount is converted through its Moneda, and tmp_pend starts equal to that
        ' amount. An entry dated yesterday gets vencido True; one dated today gets False.
        Dim query = (From l In lstTodos
                     Join ent In lstEntidadValidas On l.entidad_id Equals ent.id
                     Select New With {
                     .orden = 1,
                     .tipo = 1,
                     .clave = l.entidad_id,
                     .lstClasificacion = ent.lst_Proveedor,
                     .entidad_id = l.entidad_id,
                     .libro_diario_id = l.id,
                     .referencia = l.referencia,
                     .importe_original = l.Moneda.Cotizar(l.v_Importe),
                     .tmp_pend = .importe_original,
                     .fecha = l.fecha,
                     .nro_comprobante = l.nro_comprobante,
                     .cuenta_id = l.cuenta_id,
                     .mes = mFecha.Month,
                     .importe1 = 0D,
                     .importe2 = 0D,
                     .importe3 = 0D,
                     .importe4 = 0D,
                     .vencido = .fecha < mFecha,
                     .noMostrar = False
                     }).ToList
        ' Grouping by entity gives one row per valid entity, however many advances it has: three
        ' advances for entity 5 give one row with clave 5. The row carries zero amounts and
        ' noMostrar True.
        Dim queryAnt = (From ant In lstAnt
                        Group By ant.entidad_id Into a = Group
                        Join ent In lstEntidadValidas On entidad_id Equals ent.id
                        Select New With {
                             .orden = 0,
                             .tipo = 2,
                             .clave = entidad_id,
                             .lstClasificacion = ent.lst_Proveedor,
                             .entidad_id = entidad_id,
                             .libro_diario_id = 0,
                             .referencia = "¡¡Pagos Anticipados/Otros!!",
                             .importe_original = 0D,
                             .tmp_pend = 0D,
                             .fecha = mFecha,
                             .nro_comprobante = "N/D",
                             .cuenta_id = 0,
                             .mes = mFecha.Month,
                             .importe1 = 0D,
                             .importe2 = 0D,
                             .importe3 = 0D,
                             .importe4 = 0D,
                             .vencido = True,
                             .noMostrar = True
                             }).ToList
        ' Both anonymous types have the same property names, types and order, so they are one type
        ' and Union can merge them. Rows from the two sides never collide because tipo differs.
        Me.ctbPresupuesto.DataSource = query.Union(queryAnt)
    End Sub

    ''' <summary>
    ''' The sum is the v_APagarPeso of process records for the entity's non-rejected orders, plus
    ''' retentions not tied to a payment.
    ''' </summary>
    Private Function getPendiente(l As libro_diario) As Decimal
        Dim pendiente As Decimal = 0
        Dim lstOrdenPago As List(Of orden_pago) = lstOP.FindAll(Function(o) o.entidad_id = l.entidad_id AndAlso o.estado <> modEntities.orden_pago.ESTADO_RECHAZADO)
        If lstOrdenPago.Count > 0 Then
            Dim lstPagoProv As List(Of pago_prov) = lstPP.FindAll(Function(pp) lstOrdenPago.Exists(Function(o) o.id = pp.orden_pago_id))
            Dim lstOPRetenido As List(Of orden_pago_retencion) = lstOPR.FindAll(Function(opr) lstOrdenPago.Exists(Function(o) o.id = opr.orden_pago_id) AndAlso opr.pago_prov_id = 0)
            Dim lstPPPtotal As List(Of pago_prov_proceso) = lstPPP.FindAll(Function(pppp) lstPagoProv.Exists(Function(pp) pp.id = pppp.pago_prov_id))
            Dim AdebitarPPP As Decimal = lstPPPtotal.Sum(Function(x) x.v_APagarPeso)
            Dim AdebitarOPR As Decimal = lstOPRetenido.Sum(Function(x) x.importe_retenido)
            ' Summed orders leave lstOP, so a second entry of the same entity returns 0.
            lstOP.RemoveAll(Function(o) lstOrdenPago.Exists(Function(oo) oo.id = o.id))
            pendiente += AdebitarPPP + AdebitarOPR
        End If
        Return pendiente
    End Function

    ''' <summary>
    ''' The entity's advances are summed after currency conversion and then removed, so only the
    ''' first call per entity returns them.
    ''' </summary>
    Private Function getAnticipos(l As libro_diario) As Decimal
        Dim entId = l.entidad_id
        Dim lstAnt2 = Me.lstAnt.FindAll(Function(ant) ant.entidad_id = l.entidad_id)
        Dim pagoAnt As Decimal = lstAnt2.Sum(Function(x) x.Moneda.Cotizar(x.v_Importe))
        Me.lstAnt.RemoveAll(Function(ant) l.entidad_id = ant.entidad_id)
        Return pagoAnt
    End Function

#Region "Reglas"

    Private Sub CrearParReglas()
        ' The parameter starts False and hidden; AplicarReglas may make it visible later.
        Dim pgReglas As New Telerik.Reporting.ReportParameter 'COLOR
        pgReglas.Name = "parReglas"
        pgReglas.Type = Telerik.Reporting.ReportParameterType.Boolean
        pgReglas.AutoRefresh = True
        pgReglas.Text = "Colores"
        Me.ReportParameters.Add(pgReglas)
        Dim ldReglas As New List(Of Item)
        ldReglas.Add(New Item(True, "Sí"))
        ldReglas.Add(New Item(False, "No"))
        ' The Sí/No items are bound through their id and valor members.
        With Me.ReportParameters("parReglas").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = ldReglas
        End With
        pgReglas.Value = False
        pgReglas.Visible = False
    End Sub

    Private Sub AplicarReglas()
        ClsRegl.SetReglaAplica("Cuentas a Pagar", "")
        ' Rules apply only when a rule set was found (id above 0) and it is not marked baja.
        If ClsReglas.ReglaAplica.id > 0 And Not ClsReglas.ReglaAplica.baja Then
            AgregarCampos()
            If ClsReglas.ReglaAplica.lstRegla.Count > 0 Then
                Me.ReportParameters("parReglas").Visible = True
            End If
        End If
    End Sub

    Private Sub AgregarCampos()
        ' The field name matches the vencido property of the crosstab rows, so rules can test it.
        ClsRegl.AgregarCampo("vencido", "Logico", "Indica si la deuda es anterior a la fecha de hoy.")
        ClsReglas.ReglaAplica.lstReglaCampo = Nothing
        ClsReglas.ReglaAplica.lstRegla = Nothing
    End Sub

#End Region

End Class
