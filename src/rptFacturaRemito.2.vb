' Fills a Telerik report that prints either a delivery note (remito) or an invoice (factura).
' cargarObjetos takes the remito path when the remito has a positive id, and otherwise the invoice
' path when the invoice has one. Each path switches which detail table and header parts are
' visible, copies branch, customer, picking number, delivery date and document number into fields
' shared with the rest of the report, and binds a projected line list as the visible table's data
' source. On the remito path, invoice-only bonus and service lines are appended to the passed
' remito's own line list, so the caller's object is changed.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports modFunciones
Imports modEntities
Imports System.Linq

Partial Public Class rptFacturaRemito
    Inherits Telerik.Reporting.Report

    Friend WithEvents txtCantItems As Telerik.Reporting.TextBox
    Friend WithEvents txtImpTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtNombComprobante As Telerik.Reporting.TextBox
    Friend WithEvents txtFacTipo As Telerik.Reporting.TextBox

    Dim Remito As remito
    ''' <summary>
    ''' Decides the comp flag and whether the Empaque column is filled on the invoice path.
    ''' </summary>
    Dim factCompleta As Boolean
    Dim Cliente As entidad
    Dim nroPickeo As String
    Dim fechaEntrega As Date
    ''' <summary>
    ''' Holds the remito number or the invoice number, depending on which path ran.
    ''' </summary>
    Dim nroComporbante As String
    Private Sub cargarObjetos(ByVal objFactura As factura, ByVal objRemito As remito, ByVal incluirTodo As Boolean)
        If Not objRemito Is Nothing AndAlso objRemito.id > 0 Then
            ctbDetalleRemito.Visible = True
            ctbDetalleFactura.Visible = False
            ' Rnd makes the name differ between calls, and Replace turns any comma, such as a
            ' decimal separator in the random number, into a dot.
            Me.Name = String.Format("X{0} {1} {2}", objRemito.num_remito, objRemito.EntidadDestino.ApeyNom, Rnd()).Replace(",", ".")

            Me.Remito = objRemito

            txtNombComprobante.Value = "Remito"
            txtInfCompRemito.Visible = True
            pnlDatosEmpresa.Visible = False
            txtFacTipo.Visible = False
            txtFacTipoCod.Visible = False

            Me.Sucursal = objRemito.Sucursal_origen
            Me.Cliente = objRemito.EntidadDestino

            ' First throws if the remito has no lines. The picking number, time limit and delivery
            ' date all come from the delivery order of the first line.
            Me.nroPickeo = objRemito.lst_RemitoLinea.First.OrdenEntregaRetiroLinea.Orden_entrega_linea.Orden_entrega.vNroOrdenPickeo
            Me.horaHasta = objRemito.lst_RemitoLinea.First.OrdenEntregaRetiroLinea.Orden_entrega_linea.Orden_entrega.vHoraHastaAdic
            Me.fechaEntrega = objRemito.lst_RemitoLinea.First.OrdenEntregaRetiroLinea.Orden_entrega_linea.Orden_entrega.fecha_entrega

            Me.nroComporbante = objRemito.num_remito
            Me.fechaComprobante = objRemito.fechahora

            With objRemito
                ' Counted before the extra lines below are appended, and only lines with a product
                ' count.
                txtCantItems.Value = .lst_RemitoLinea.FindAll(Function(x) x.producto_id > 0).Count
                Dim subtotal As Decimal = 0
                ' Extra lines are needed only when the invoice has a promotion bonus line or a
                ' service line that carries no product, because the remito has no matching line
                ' for either.
                If Not objFactura Is Nothing AndAlso objFactura.id > 0 AndAlso (objFactura.lst_FacturaLinea.Exists(Function(l) l.bonificacion <> 0 AndAlso l.producto_id = 0 AndAlso CBool(l.promocion_linea_id)) OrElse
                                                            objFactura.lst_FacturaLinea.Exists(Function(l) l.servicio_id AndAlso l.producto_id = 0)) Then
                    'Ajustar items por bonificada
                    For Each lin As factura_linea In objFactura.lst_FacturaLinea.Where(Function(l) l.bonificacion <> 0 AndAlso l.producto_id = 0 AndAlso CBool(l.promocion_linea_id)).ToList
                        ' Builds an in-memory remito line that copies the invoice line's text and
                        ' quantity and links back to it through factura_linea_id.
                        Dim rl As New remito_linea
                        rl.remito_id = objRemito.id
                        rl.descripcion = lin.descripcion
                        rl.cantidad = lin.cantidad
                        rl.factura_linea_id = lin.id
                        objRemito.lst_RemitoLinea.Add(rl)
                    Next
                    'Ajustar de Servicio
                    For Each lin As factura_linea In objFactura.lst_FacturaLinea.Where(Function(l) l.servicio_id AndAlso l.producto_id = 0).ToList
                        Dim rl As New remito_linea
                        rl.remito_id = objRemito.id
                        rl.descripcion = lin.descripcion
                        rl.cantidad = lin.cantidad
                        rl.factura_linea_id = lin.id
                        rl.servicio_id = lin.servicio_id
                        objRemito.lst_RemitoLinea.Add(rl)
                    Next
                    ' With appended lines, the whole invoice total is shown instead of a sum of
                    ' remito lines.
                    subtotal = objFactura.v_TotalFactura
                Else
                    ' Grouping by factura_linea_id counts each invoice line once. For example,
                    ' lines (7, 100), (7, 100) and (8, 50) give 150. The C2 format rounds to two
                    ' decimals, and CDec parses the result back under the current culture.
                    subtotal = CDec(String.Format("{0:C2}", .lst_RemitoLinea.GroupBy(Function(rl) rl.factura_linea_id,
                                                                                            Function(factura_linea_id, a) New With {.factura_linea_id = factura_linea_id, .Group = a}).Select(Function(a) a.Group.First.vSubTotal).Sum))
                End If

                txtImpTotal.Value = subtotal

                ' Product lines take the product's description, and others keep their own text.
                ' nroBolsas is filled only when both bag type and code are non-empty, giving "type
                ' - code".
                Dim dsB As Object = .lst_RemitoLinea.Select(Function(rl) New With {.remito_id = rl.remito_id, .factura_id = rl.Factura_Linea.factura_id, .nroBolsas = If(rl.vTipoBolsa <> "" AndAlso rl.vNroCodBolsa <> "", $"{rl.vTipoBolsa} - {rl.vNroCodBolsa}", ""),
                                .vNroBolsa = rl.vNroBolsa, .producto_id = rl.producto_id, .servicio_id = rl.servicio_id, .vTipoBolsa = rl.vTipoBolsa, .descripcion = If(rl.producto_id > 0, rl.Producto.descripcion, rl.descripcion), .cantidad = rl.cantidad, .factura_linea_id = rl.factura_linea_id, .vSubTotal = rl.vSubTotal}).ToList
                ctbDetalleRemito.DataSource = dsB
            End With
        ElseIf Not objFactura Is Nothing AndAlso objFactura.id > 0 Then
            ctbDetalleRemito.Visible = False
            ctbDetalleFactura.Visible = True
            Me.Name = String.Format("{0}{1} {2} {3}", objFactura.tipo, objFactura.nro_factura, objFactura.Entidad.ApeyNom, Rnd).Replace(",", ".")

            Me.Factura = objFactura

            txtNombComprobante.Value = "Factura"
            txtInfCompRemito.Visible = False
            pnlDatosEmpresa.Visible = True

            txtFacTipo.Value = Me.Factura.tipo
            ' The point-of-sale number is passed through CerosAIzq with width 2 and "0" as the
            ' fill character.
            txtFacTipoCod.Value = FuncUtiles.CerosAIzq(Me.Factura.Pto_vta.nro, 2, "0", True)
            Me.Sucursal = Me.Factura.Sucursal
            Me.Cliente = Me.Factura.Cliente
            ' First throws if the invoice has no delivery orders.
            Me.nroPickeo = objFactura.vLstOrdenEntrega.First.vNroOrdenPickeo
            Me.horaHasta = objFactura.vLstOrdenEntrega.First.vHoraHastaAdic
            Me.fechaEntrega = objFactura.vLstOrdenEntrega.First.fecha_entrega

            Me.nroComporbante = objFactura.nro_factura
            Me.fechaComprobante = objFactura.fecha

            With objFactura
                txtCantItems.Value = .lst_FacturaLinea.FindAll(Function(x) x.producto_id > 0).Count
                ' Here the total is stored as a formatted currency string, while the remito path
                ' stores a Decimal.
                txtImpTotal.Value = String.Format("{0:C2}", .lst_FacturaLinea.Select(Function(x) x.v_Subtotal).Sum)

                ' Lines without a product, such as services, get Nothing for all rubro fields. The
                ' rubro fields come from the root category, and sub_rubro_orden comes from the
                ' product's own category.
                Dim dsB = .lst_FacturaLinea.Select(Function(fl) New With {.factura_id = fl.factura_id, .comp = If(factCompleta, 1, 0), .rubro_id = If(fl.Producto Is Nothing, Nothing, fl.Producto.Rubro.vRaiz.id),
                 .rubro_desc = If(fl.Producto Is Nothing, Nothing, fl.Producto.Rubro.vRaiz.descripcion), .servicio_id = fl.servicio_id, .rubro_orden = If(fl.Producto Is Nothing, Nothing, fl.Producto.Rubro.vRaiz.orden), .sub_rubro_orden = If(fl.Producto Is Nothing, Nothing, fl.Producto.Rubro.orden), .producto_id = fl.producto_id,
                 .producto_desc = fl.descripcion, .cantidad = fl.cantidad, .Empaque = If(factCompleta, fl.vStrEmpaque, ""), .subtotal = fl.v_Subtotal})
                ctbDetalleFactura.DataSource = dsB
            End With
        End If
    End Sub

End Class
