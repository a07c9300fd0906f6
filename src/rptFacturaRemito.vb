' Builds a printable delivery note (remito) or invoice (factura) for one customer order and fills
' its header, detail crosstab and notes. CargarDatos is the entry point. It first calls
' cargarObjetos, which chooses the document kind, binds the matching crosstab and sets the private
' fields Sucursal, Cliente, nroPickeo, the delivery window and the document number and date.
' CargarDatos then reads those fields to fill the company, customer and delivery boxes, and
' CargarNovedades appends the shortages list last. Option Compare Text makes every string = and <>
' below ignore case, including the "CashOnDelivery" check.
Option Compare Text

Imports Telerik.Reporting
Imports modEntities
Imports modEntities.ClsVariablesSesion
Imports modFunciones.FuncUtiles
Imports System.Text

Partial Public Class rptFacturaRemito
    Inherits Telerik.Reporting.Report

    Friend WithEvents ctbDetalleFactura As Telerik.Reporting.Crosstab
    Friend WithEvents txtTelCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtCodBarOP As Telerik.Reporting.Barcode
    Friend WithEvents txtNroOP As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaCompra As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaReparto As Telerik.Reporting.TextBox
    Friend WithEvents txtApeyNomCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtCuitCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtDomCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtCondCliente As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtNroFactura As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaCreacion As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtCodBarFact As Telerik.Reporting.Barcode
    Friend WithEvents txtFacTipoCod As Telerik.Reporting.TextBox
    Friend WithEvents txtFacNombreFantasia As Telerik.Reporting.TextBox
    Friend WithEvents txtImpTotalctb As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalctb As Telerik.Reporting.TextBox
    Friend WithEvents txtInfCompRemito As Telerik.Reporting.TextBox
    Friend WithEvents pnlDatosEmpresa As Telerik.Reporting.Panel
    Friend WithEvents txtDomFact As Telerik.Reporting.TextBox
    Friend WithEvents txtDomicilio As Telerik.Reporting.TextBox
    Friend WithEvents txtFacRazonSocial As Telerik.Reporting.TextBox
    Friend WithEvents txtRazonSocial As Telerik.Reporting.TextBox
    Friend WithEvents txtCUIT As Telerik.Reporting.TextBox
    Friend WithEvents txtFacCuit As Telerik.Reporting.TextBox
    Friend WithEvents txtCondFrenteIVA As Telerik.Reporting.TextBox
    Friend WithEvents txtFacCondicionIva As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents ctbDetalleRemito As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents txtCodCliente As Telerik.Reporting.TextBox
    Friend WithEvents PiePagina As Telerik.Reporting.TextBox
    Friend WithEvents txtNovedades As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents txtFormaPago As Telerik.Reporting.TextBox
    Friend WithEvents txtCantItems As Telerik.Reporting.TextBox
    Friend WithEvents txtImpTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtNombComprobante As Telerik.Reporting.TextBox
    Friend WithEvents txtFacTipo As Telerik.Reporting.TextBox


    ''' <summary>
    ''' These fields carry state from cargarObjetos to CargarDatos. Factura and Remito start as
    ''' empty objects and are replaced only by the branch that is chosen, so in the other branch
    ''' they keep id 0.
    ''' </summary>
    Private Factura As modEntities.factura = New modEntities.factura, Remito As modEntities.remito = New modEntities.remito, factCompleta As Boolean
    Private Sucursal As modEntities.sucursal, Cliente As modEntities.entidad, nroPickeo As String = ""
    Private horaHasta As DateTime, fechaEntrega As DateTime, nroComporbante As String = ""
    Private fechaComprobante As DateTime

    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' The session stored here is the Instancia that CargarDatos reads for the print timestamp.
    ''' </summary>
    Public Sub New(ByVal variableSesion As modEntities.ClsVariablesSesion)
        InitializeComponent()

        Instancia = variableSesion
    End Sub
    Public Sub CargarDatos(fact As modEntities.factura, remito As modEntities.remito, ByVal imprimirCompleto As Boolean, Optional ByVal incluirTodo As Boolean = True, Optional ByVal lstNovedades As List(Of NovedadFaltante) = Nothing)
        ' This is set before cargarObjetos runs because the invoice projection there reads
        ' factCompleta.
        factCompleta = imprimirCompleto
        txtFechaImpresion.Value = Instancia.FechaHora
        ' Both crosstabs are placed at the same top, so whichever one cargarObjetos leaves visible
        ' appears in the same spot.
        ctbDetalleFactura.Top = ctbDetalleRemito.Top
        ' This must run before the lines below, because it assigns Sucursal, Cliente and the
        ' delivery fields that they dereference.
        cargarObjetos(fact, remito, incluirTodo)
        'Cargar datos de la empresa
        If Sucursal.pic_header_reporte IsNot Nothing AndAlso Sucursal.pic_header_reporte.Length <> 0 Then
            picLogoEmpresa.Visible = True
            picLogoEmpresa.Value = Bytes2Image(Sucursal.pic_header_reporte)
            txtFacNombreFantasia.Visible = False 'ocultar por las dudas la razon social
        Else
            txtFacNombreFantasia.Visible = True 'mostrar la razón social en reemplazo del logo
            txtFacNombreFantasia.Value = Sucursal.Empresa.razonsocial
            picLogoEmpresa.Visible = False ' ocultar por las dudas el logo
        End If

        txtFacRazonSocial.Value = Sucursal.Empresa.razonsocial
        txtFacCondicionIva.Value = Sucursal.Empresa.condicion_iva.ToUpper
        txtFacCuit.Value = Sucursal.Empresa.cuit
        txtDomFact.Value = Sucursal.direccion

        'Datos del cliente
        txtApeyNomCliente.Value = Cliente.ApeyNom
        txtCuitCliente.Value = Cliente.cuitOdni
        ' The customer code is the invoice's id_web and the customer's sales-invoice count joined
        ' by "/". Because fact is dereferenced here, a factura object is needed even when a remito
        ' is printed.
        txtCodCliente.Value = fact.id_web & "/" & Cliente.vCantFacturasVentaCliente

        ' Only a loaded remito delivered to a customer branch uses that branch's address text.
        ' Every other case uses the customer's own domicile.
        If Me.Remito IsNot Nothing AndAlso Me.Remito.id > 0 Then
            If Me.Remito.cliente_sucursal_id > 0 Then
                txtDomCliente.Value = Me.Remito.ClienteSucursal.v_DireccionObservacion
            Else
                txtDomCliente.Value = Cliente.domicilio
            End If
        Else
            txtDomCliente.Value = Cliente.domicilio
        End If
        txtTelCliente.Value = Cliente.v_telefonosLinea
        txtCondCliente.Value = Cliente.iva.ToUpper

        'Datos del remito
        txtNroOP.Value = nroPickeo
        ' The picking-order barcode encodes exactly the text shown in txtNroOP.
        txtCodBarOP.Value = txtNroOP.Value

        ' With cash on delivery the box reads "Domicilio " plus the payment medium. Any other
        ' value is shown as is. When vIdPagoWebAdic is Nothing, txtFormaPago is left unchanged.
        If fact.vIdPagoWebAdic IsNot Nothing AndAlso fact.vIdPagoWebAdic = "CashOnDelivery" Then
            txtFormaPago.Value = $"Domicilio {fact.vMedioPagoWeb}"
        ElseIf fact.vIdPagoWebAdic IsNot Nothing Then
            txtFormaPago.Value = $"{fact.vIdPagoWebAdic}"
        End If


        txtFechaReparto.Value = fechaEntrega.ToShortDateString
        ' Only the hours are printed, so a start of 10:30 and an end of 14:00 give "<short date>
        ' (10hs - 14hs)". The date format follows the current culture.
        txtFechaReparto.Value &= " (" & fechaEntrega.Hour & "hs - " & horaHasta.Hour & "hs)"
        txtFechaCompra.Value = fact.Proceso.fechahora

        txtNroFactura.Value = nroComporbante
        txtFechaCreacion.Value = fechaComprobante
        ' The document barcode repeats the remito or invoice number chosen in cargarObjetos.
        txtCodBarFact.Value = txtNroFactura.Value
        CargarNovedades(lstNovedades)
    End Sub
    ''' <summary>
    ''' Lists shortages and changes under one heading, one line per item. Nothing or an empty list
    ''' hides the box and clears its value.
    ''' </summary>
    Private Sub CargarNovedades(lstNovedades As List(Of NovedadFaltante))
        If lstNovedades Is Nothing OrElse lstNovedades.Count = 0 Then
            txtNovedades.Visible = False
            txtNovedades.Value = ""
            Return
        End If

        Dim sb As New System.Text.StringBuilder
        sb.AppendLine("NOVEDADES / FALTANTES:")

        For Each n As NovedadFaltante In lstNovedades
            ' :C formats the unit price and total with the current culture's currency settings.
            sb.AppendLine($"{n.Tipo}: {n.Descripcion} - CANTIDAD: {n.Cantidad} - PRECIO UNITARIO: {n.PrecioUnitario:C} - TOTAL: {n.Total:C}")
        Next

        ' TrimEnd removes the newline left by the last AppendLine.
        txtNovedades.Value = sb.ToString.TrimEnd
        txtNovedades.Visible = True
    End Sub
    ''' <summary>
    ''' Chooses the document to print. A remito with id &gt; 0 wins, even when a valid invoice is
    ''' also passed. The invoice branch runs only when there is no such remito.
    ''' </summary>
    Private Sub cargarObjetos(ByVal objFactura As factura, ByVal objRemito As remito, ByVal incluirTodo As Boolean)
        If Not objRemito Is Nothing AndAlso objRemito.id > 0 Then
            ctbDetalleRemito.Visible = True
            ctbDetalleFactura.Visible = False
            ' The report name is "X", the remito number, the recipient's name and a Rnd() value.
            ' Every comma becomes a period, including the decimal separator that Rnd's text has
            ' under cultures that use a comma.
            Me.Name = String.Format("X{0} {1} {2}", objRemito.num_remito, objRemito.EntidadDestino.ApeyNom, Rnd()).Replace(",", ".")

            Me.Remito = objRemito

            txtNombComprobante.Value = "Remito"
            txtInfCompRemito.Visible = True
            pnlDatosEmpresa.Visible = False
            txtFacTipo.Visible = False
            txtFacTipoCod.Visible = False

            Me.Sucursal = objRemito.Sucursal_origen
            Me.Cliente = objRemito.EntidadDestino

            ' Picking number, end hour and delivery date all come from the first remito line's
            ' delivery order. First throws when lst_RemitoLinea is empty.
            Me.nroPickeo = objRemito.lst_RemitoLinea.First.OrdenEntregaRetiroLinea.Orden_entrega_linea.Orden_entrega.vNroOrdenPickeo
            Me.horaHasta = objRemito.lst_RemitoLinea.First.OrdenEntregaRetiroLinea.Orden_entrega_linea.Orden_entrega.vHoraHastaAdic
            Me.fechaEntrega = objRemito.lst_RemitoLinea.First.OrdenEntregaRetiroLinea.Orden_entrega_linea.Orden_entrega.fecha_entrega

            Me.nroComporbante = objRemito.num_remito
            Me.fechaComprobante = objRemito.fechahora

            With objRemito
                ' The item count only includes product lines, and it is taken before the extra
                ' invoice lines are appended below.
                txtCantItems.Value = .lst_RemitoLinea.FindAll(Function(x) x.producto_id > 0).Count
                Dim subtotal As Decimal = 0
                ' Nonzero promocion_linea_id and servicio_id values count as True here. The branch
                ' runs when the invoice has a discounted promotion line or a service line with no
                ' product.
                If Not objFactura Is Nothing AndAlso objFactura.id > 0 AndAlso (objFactura.lst_FacturaLinea.Exists(Function(l) l.bonificacion <> 0 AndAlso l.producto_id = 0 AndAlso CBool(l.promocion_linea_id)) OrElse
                                                            objFactura.lst_FacturaLinea.Exists(Function(l) l.servicio_id AndAlso l.producto_id = 0)) Then
                    'Ajustar items por bonificada
                    For Each lin As factura_linea In objFactura.lst_FacturaLinea.Where(Function(l) l.bonificacion <> 0 AndAlso l.producto_id = 0 AndAlso CBool(l.promocion_linea_id)).ToList
                        ' Each matching invoice line is copied into the caller's remito line list
                        ' so it appears in the crosstab. A second call with the same remito object
                        ' appends these lines again.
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
                    ' When these extra lines exist, the total printed is the invoice total, not a
                    ' sum over remito lines.
                    subtotal = objFactura.v_TotalFactura
                Else
                    ' Remito lines are grouped by invoice line, and each group's subtotal is
                    ' counted once. Lines (5, 100), (5, 100) and (7, 40) give 140. The sum is
                    ' turned into two-decimal currency text and converted back to Decimal, which
                    ' rounds it to cents.
                    subtotal = CDec(String.Format("{0:C2}", .lst_RemitoLinea.GroupBy(Function(rl) rl.factura_linea_id,
                                                                                            Function(factura_linea_id, a) New With {.factura_linea_id = factura_linea_id, .Group = a}).Select(Function(a) a.Group.First.vSubTotal).Sum))
                End If

                txtImpTotal.Value = subtotal

                ' A product line takes its description from Producto. Lines without a product,
                ' including those added above, use their own description. The bag label is "tipo -
                ' nro" only when both parts are filled in.
                Dim dsB As Object = .lst_RemitoLinea.Select(Function(rl) New With {.remito_id = rl.remito_id, .factura_id = rl.Factura_Linea.factura_id, .vTipoNroCodBulto = If(rl.vTipoBolsa <> "" AndAlso rl.vNroCodBolsa <> "", $"{rl.vTipoBolsa} - {rl.vNroCodBolsa}", ""),
                                .vNroBolsa = rl.vNroBolsa, .producto_id = rl.producto_id, .servicio_id = rl.servicio_id, .vTipoBolsa = rl.vTipoBolsa, .descripcion = If(rl.producto_id > 0, rl.Producto.descripcion, rl.descripcion), .cantidad = rl.cantidad, .factura_linea_id = rl.factura_linea_id, .totalLinea = rl.vSubTotal}).ToList
                ctbDetalleRemito.DataSource = dsB
            End With
        ElseIf Not objFactura Is Nothing AndAlso objFactura.id > 0 Then
            ctbDetalleRemito.Visible = False
            ctbDetalleFactura.Visible = True
            ' The report name is the invoice type, number, customer name and a Rnd() value, with
            ' commas replaced by periods as in the remito branch.
            Me.Name = String.Format("{0}{1} {2} {3}", objFactura.tipo, objFactura.nro_factura, objFactura.Entidad.ApeyNom, Rnd).Replace(",", ".")

            Me.Factura = objFactura

            txtNombComprobante.Value = "Factura"
            txtInfCompRemito.Visible = False
            pnlDatosEmpresa.Visible = True

            txtFacTipo.Value = Me.Factura.tipo
            txtFacTipoCod.Value = CerosAIzq(Me.Factura.Pto_vta.nro, 2, "0", True)
            Me.Sucursal = Me.Factura.Sucursal
            Me.Cliente = Me.Factura.Cliente
            ' Picking number, end hour and delivery date come from the first delivery order linked
            ' to the invoice. First throws if there is none.
            Me.nroPickeo = objFactura.vLstOrdenEntrega.First.vNroOrdenPickeo
            Me.horaHasta = objFactura.vLstOrdenEntrega.First.vHoraHastaAdic
            Me.fechaEntrega = objFactura.vLstOrdenEntrega.First.fecha_entrega

            Me.nroComporbante = objFactura.nro_factura
            Me.fechaComprobante = objFactura.fecha

            With objFactura
                txtCantItems.Value = .lst_FacturaLinea.FindAll(Function(x) x.producto_id > 0).Count
                ' This branch writes the total as currency text. The remito branch writes a
                ' Decimal.
                txtImpTotal.Value = String.Format("{0:C2}", .lst_FacturaLinea.Select(Function(x) x.v_Subtotal).Sum)

                ' The projection is not materialized, so it runs when the crosstab reads it. It
                ' supplies the root category's id, description and order plus the line's own
                ' category order. comp and Empaque depend on factCompleta, with Empaque left blank
                ' when the full print is off.
                Dim dsB = .lst_FacturaLinea.Select(Function(fl) New With {.factura_id = fl.factura_id, .comp = If(factCompleta, 1, 0), .rubro_id = fl.Producto.Rubro.vRaiz.id,
                 .rubro_desc = fl.Producto.Rubro.vRaiz.descripcion, .servicio_id = fl.servicio_id, .rubro_orden = fl.Producto.Rubro.vRaiz.orden, .sub_rubro_orden = fl.Producto.Rubro.orden, .producto_id = fl.producto_id,
                 .producto_desc = fl.descripcion, .cantidad = fl.cantidad, .Empaque = If(factCompleta, fl.vStrEmpaque, ""), .subtotal = fl.v_Subtotal})
                ctbDetalleFactura.DataSource = dsB
            End With
        End If
    End Sub

End Class
