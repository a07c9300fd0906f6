' Builds the data for a receipts listing report. It loads invoices, receipt lines, receipts,
' payments, entities and clients for a date range, searching either by invoice date or by receipt
' date, then joins them into one row per payment for the receipts table. Each load step takes its
' ids from the list loaded before it, so the order of the queries matters. The results are kept in
' the report's fields lst, lstRecibos, lstReciboLinea, lstPagosRecibos, lstEnti and lstClientes.
' When no invoice remains, a warning is shown instead, and the progress bar frmBP is closed in
' both cases.
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports modEntities
Imports modFunciones

Partial Public Class rptListadoRecibos
    Inherits Telerik.Reporting.Report

    Private Sub procesarConsulta(desde As Date, hasta As Date, fiscal As Boolean?, filtrarFechaFact As Boolean, lstClienteCat As List(Of cliente_categoria))

        ' The nullable fiscal flag becomes the text filter that both query paths receive.
        Dim fisc As String
        If Not fiscal.HasValue Then
            fisc = "AMBOS"
        ElseIf fiscal.Value Then
            fisc = "SI"
        Else 'Si es false
            fisc = "NO"
        End If

        ' In invoice-date mode the invoices in the range come first. Receipts and payments are
        ' then reached through the receipt lines that point at those invoices, and payments are
        ' loaded for every receipt found this way.
        If filtrarFechaFact Then
            lst = factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, "", desde, hasta, 0, False, "CLIENTE",
                                               0, fisc)
            lstReciboLinea = modEntities.recibo_linea.FillListByFacturaIds(lst.Select(Function(f) f.id).Distinct().ToList(), ClsVariablesSesion.Instancia.getConn)
            lstRecibos = modEntities.recibo.FillListByIds(lstReciboLinea.Select(Function(rl) rl.recibo_id).Distinct.ToList(), ClsVariablesSesion.Instancia.getConn)
            lstPagosRecibos = modEntities.pago.FillListByReciboIds(lstReciboLinea.Select(Function(rl) rl.recibo_id).Distinct.ToList(), ClsVariablesSesion.Instancia.getConn)
        Else
            ' In receipt-date mode the receipts in the range come first, and invoices are loaded
            ' from their lines. An invoice dated outside the range still appears when a receipt in
            ' the range pays it.
            lstRecibos = recibo.FillListByFilter(ClsVariablesSesion.Instancia.getConn, desde, hasta, , False, , fisc, , , , , True)
            lstReciboLinea = recibo_linea.FillListByRecibosIds(lstRecibos.Select(Function(r) r.id).Distinct().ToList(), ClsVariablesSesion.Instancia.getConn)
            lstPagosRecibos = pago.FillListByReciboIds(lstReciboLinea.Select(Function(rl) rl.recibo_id).Distinct.ToList(), ClsVariablesSesion.Instancia.getConn)
            lst = factura.FillListByIds(lstReciboLinea.Select(Function(rl) rl.factura_id).Distinct().ToList(), ClsVariablesSesion.Instancia.getConn)
        End If

        ' Entities are taken only from the invoices' entidad_id values, so clients and rows below
        ' are limited to parties that appear on a loaded invoice.
        lstEnti = entidad.FillListByEntidadIds(lst.Select(Function(f) f.entidad_id).Distinct().ToList(), ClsVariablesSesion.Instancia.getConn)

        If Not lstClienteCat Is Nothing AndAlso lstClienteCat.Any Then
            Dim lst2 As New List(Of cliente_categoria)
            Dim c As cliente_categoria
            c = New cliente_categoria
            c.categoria = "SIN CATEGORIA"
            lst2.Add(c)
            For Each cc As cliente_categoria In lstClienteCat
                c = ClsEnumerados.Instancia.lstClienteCategoria.Find(Function(x) x.id = cc.id)
                If Not c Is Nothing Then
                    lst2.Add(c)
                End If
            Next

            lstEnti = lstEnti.Where(Function(e) True).ToList
        End If

        ' Clients are matched by entity id. The join below pairs them on entidad_id, and a row
        ' whose entity has no client record is dropped by that inner join.
        lstClientes = cliente.FillListByClienteIds(lstEnti.Select(Function(e) e.id).Distinct().ToList(), ClsVariablesSesion.Instancia.getConn)

        ' Keeps only invoices whose entity is still in lstEnti, so the join and the count below
        ' both work on this filtered list.
        lst = lst.Where(Function(f) lstEnti.Exists(Function(e) e.id = f.entidad_id)).ToList

        ' The check counts invoices, not joined rows. In invoice-date mode an invoice with no
        ' receipt lines still passes it, and the table may then get an empty list.
        If lst.Count > 0 Then

            cargarParametros(lstClienteCat)

            ' All joins are inner joins, so a receipt line lacking its receipt, invoice, payment,
            ' entity or client produces no row. Grouping by payment id and taking the first member
            ' gives one row per payment. For example, a receipt with two lines and one payment
            ' yields two joined rows with the same p.id, and only the first line's invoice and
            ' importe are kept. A receipt with one line and two payments yields two rows, each
            ' showing that line with its own payment's v_total.
            ctbRecibos.DataSource = (From rl As modEntities.recibo_linea In lstReciboLinea
                                Join re As modEntities.recibo In lstRecibos On rl.recibo_id Equals re.id
                                Join f As factura In lst On rl.factura_id Equals f.id
                                Join p As modEntities.pago In lstPagosRecibos On
            rl.recibo_id Equals p.recibo_id
                                Join e As entidad In lstEnti On
            f.entidad_id Equals e.id
                                Join c As cliente In lstClientes On
            e.id Equals c.entidad_id
                                Group rl, re, f, p, e, c By p.id Into Group
                                Select New With {.punto_venta = Group.First.f.pto_vta_id,
                                                 .nro_recibo = Group.First.re.nro_recibo,
                                                 .fecha = Group.First.re.fechahora,
                                                 .recibo_id = Group.First.rl.recibo_id,
                                                 .recibo_linea_id = Group.First.rl.id,
                                                 .nro_factura = Group.First.f.nro_factura,
                                                 .factura_id = Group.First.rl.factura_id,
                                                 .importe = Group.First.rl.importe,
                                                 .entidad_id = Group.First.f.entidad_id,
                                                 .empresa_id = Group.First.f.Sucursal.empresa_id,
                                                 .razon_social = Group.First.f.Entidad.ApeyNom,
                                                 .cuitOdni = Group.First.f.Entidad.cuitOdni,
                                                 .cliente_categoria_id = Group.First.c.vPrimerCliCategoria.cliente_categoria_id,
                                                .concepto = Group.First.rl.descripcion,
                                                 .forma_pago_id = Group.First.p.forma_pago_id,
                                                 .usuario_id = Group.First.re.usuario_id,
                                                 .usuario = Group.First.re.vUsuarioNombre,
                                                 .formaPago = Group.First.p.Forma_pago.nombre,
                                                 .importe_factura = Group.First.f.v_TotalFactura,
                                                 .v_total = Group.First.p.v_total,
                                                 .PagoRetencionId = Group.First.p.PagoRetencion.id,
                                                 .retencion = If(Group.First.p.PagoRetencion.id > 0, Group.First.p.PagoRetencion.fecha & vbNewLine & Group.First.p.PagoRetencion.nro_retencion, ""),
                                                 .mostrarDetalles = mostrarDetalles,
                                                 .usuario_emision_id = Group.First.f.usuario_id,
                                                 .usuario_emision = CType(Group.First.f.Usuario, entidad).AyN
}).ToList

        Else
            ' Shown when no invoice is left after filtering; in that case the table's DataSource
            ' is not assigned.
            MessageBox.Show("No se han encontrado movimientos en este período de tiempo", "Aviso",
                  MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        ' Runs on both paths. Because MessageBox.Show blocks until the user dismisses it, the bar
        ' closes only after the rows are bound or the warning is closed.
        FuncUtiles.CerrarBarraDeProgreso(frmBP)
    End Sub

End Class
