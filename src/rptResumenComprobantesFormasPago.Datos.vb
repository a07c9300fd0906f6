' Fills the report with one row per invoice, receipt and delivery note of a branch within a date
' range, each row carrying its first payment method and the total paid. CargarDatos sets the
' header fields, then builds the rows on a background Task while the calling thread pumps Windows
' messages behind a progress form. The three document kinds are projected into FilaComprobante and
' joined into DataSource. GetPagos, GetNombre, getTipoComprobante and getPtoVtaNro fill individual
' row fields. GetNombre reads fconf, which CargarDatos loads first, so it works only after
' CargarDatos has started.
Option Compare Text
Imports Telerik.Reporting
Imports System.Drawing
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones

Partial Public Class rptResumenComprobantesFormasPago
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Key of the form configuration entry; it is matched case-insensitively, and the configuration
    ''' it names is the one rptResumenComprobantesCross uses.
    ''' </summary>
    Const NombreBase As String = "rptResumenComprobantesCross"
    ''' <summary>
    ''' Set at the start of CargarDatos, and never left Nothing after that.
    ''' </summary>
    Dim fconf As formulario_configuracion

    Private Class Orden
        Public Sub New(_id, _valor)
            id = _id
            valor = _valor
        End Sub
        Public Property id As String
        Public Property valor As String
    End Class
    ''' <summary>
    ''' Conci is three-state: Nothing gives "AMBOS", True "SI", False "NO". regReal Nothing or True
    ''' also loads receipts and delivery notes. The call blocks until every row is built, or
    ''' rethrows the task's failure.
    ''' </summary>
    Sub CargarDatos(desde As DateTime, hasta As DateTime, mostrarCostosRemitos As Boolean, Conci? As Boolean, regReal? As Boolean, SucursalSeleccionada As sucursal, filtrarPorHora As Boolean, cajaId As Integer)

        ' Both names are uppercased, so the lookup ignores case.
        fconf = ClsEnumerados.Instancia.lstFormularioConfiguracion.Find(Function(x) x.nombre_form.ToUpper = NombreBase.ToUpper)

        ' With no stored entry, an empty configuration keeps GetNombre from calling GetString on
        ' Nothing.
        If fconf Is Nothing Then
            fconf = New formulario_configuracion()
        End If

        ' A missing branch falls back to the session branch, which is used both for the title and
        ' for the queries' branch id.
        If SucursalSeleccionada Is Nothing Then SucursalSeleccionada = ClsVariablesSesion.Instancia.Sucursal
        Me.Name = "Resumen de Comprobantes por Forma de Pago " & SucursalSeleccionada.v_EmpresaSucursal

        txtFechaImpresion.Value = ClsMain.FechaHora.ToString("g")
        txtSucursal.Value = SucursalSeleccionada.v_EmpresaSucursal

        ' With hour filtering the range shows date and time (general "g" format); otherwise only
        ' the short date.
        If filtrarPorHora Then
            txtDesde.Value = desde.ToString("g")
            txtHasta.Value = hasta.ToString("g")
        Else
            txtDesde.Value = desde.ToShortDateString
            txtHasta.Value = hasta.ToShortDateString
        End If

        ' Passed as text to both the invoice and the receipt queries.
        Dim vConci As String
        If Not Conci.HasValue Then
            vConci = "AMBOS"
        Else
            vConci = If(Conci, "SI", "NO")
        End If

        ' "(TODAS)" (id 0) has no logo of its own, so it keeps the session branch's.
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(If(SucursalSeleccionada.id > 0, SucursalSeleccionada, ClsVariablesSesion.Instancia.Sucursal).pic_header_reporte)

        ' frm starts as a plain form, so the Catch block has something to close even if
        ' CargarBarraDeProgreso itself throws.
        Dim frm As New System.Windows.Forms.Form
        Try
            frm = FuncUtiles.CargarBarraDeProgreso()

            ' The queries and the projection run off the UI thread; the only result is the
            ' assignment to Me.DataSource at the end.
            Dim tarea = New Task(Sub()

                                     ' mcVentaGlobal builds the invoice query for getList; cajaId
                                     ' and vConci narrow it.
                                     Dim _sql = mcVentaGlobal(SucursalSeleccionada.id, desde, hasta, filtrarPorHora, cajaId, vConci, regReal)

                                     Dim lstfc As List(Of factura) = getList(Of factura)(_sql)

                                     ' Each invoice is paired with its grouped type, its total and
                                     ' the sum of its lines' bonificacion as its discount.
                                     Dim lstfc2 = lstfc.Select(Function(f) New With {.vTipoComprobante = getTipoComprobante(f.tipo_factura), .f = f, .total = f.v_TotalFactura, .descuento = f.lst_FacturaLinea.Sum(Function(x) x.bonificacion)})

                                     ' With only not-real documents asked for, no receipts or delivery notes, as rptResumenComprobantesCross loads them.
                                     Dim lstrec As List(Of recibo) = If(regReal Is Nothing OrElse regReal, getList(Of recibo)(mcPagosACuenta(SucursalSeleccionada.id, desde, hasta, filtrarPorHora, cajaId, vConci)), New List(Of recibo))

                                     ' Receipts carry no discount, so their percentage is always
                                     ' 0.
                                     Dim lstRec2 = lstrec.Select(Function(r) New With {.vTipoComprobante = "RECIBO", .r = r, .total = r.v_total, .descuento = 0D})

                                     Dim lstrem As List(Of remito) = If(regReal Is Nothing OrElse regReal, getList(Of remito)(mcRemitosFacturados(SucursalSeleccionada, desde, hasta, mostrarCostosRemitos, filtrarPorHora, cajaId)), New List(Of remito))
                                     ' A blank or whitespace pertenece falls back to vPertenece,
                                     ' and that value becomes both the type and the label prefix.
                                     Dim lstRem2 = lstrem.Select(Function(r) New With {.r = r, .pertenece = If(String.IsNullOrWhiteSpace(r.pertenece), r.vPertenece, r.pertenece)})

                                     Dim lstO As New List(Of Orden)

                                     ' FilaComprobante does not override Equals, so Union compares
                                     ' references and keeps every row. orden sorts invoices as
                                     ' "10"+tipo, credit notes as "20"+tipo and receipts as
                                     ' "30"+tipo; delivery notes get Nothing. v_porcentaje is
                                     ' discount over total, e.g. 15 / 150 = 0.1, and 0 when the
                                     ' total is 0 so there is no division by zero. Delivery notes
                                     ' use cantProd -9 and esFactura False. ordenFormaPago falls
                                     ' back to 0 when there are no payments.
                                     Me.DataSource = (From t In lstfc2
                                                      Let pagos = GetPagos(t.f.lst_Pago)
                                                      Let idFP = If(pagos.FirstOrDefault()?.Orden, 0)
                                                      Let nombreFP = pagos.FirstOrDefault()?.Nombre
                                                      Select New FilaComprobante() With
                                                    {.v_Comprobante = t.vTipoComprobante & " " & t.f.tipo,
                                                     .fecha = t.f.fecha,
                                                     .comprobante = t.f.nro_factura,
                                                     .entidad = GetNombre(t.f),
                                                     .cantProd = t.f.lst_FacturaLinea.Sum(Function(x) x.cantidad),
                                                     .descuento = t.descuento,
                                                     .total = t.total,
                                                     .tipo = t.f.tipo,
                                                     .anulado = t.f.anulado,
                                                     .vTipoComprobante = t.vTipoComprobante,
                                                     .vPrefijoComprob = t.f.v_Prefijo,
                                                     .v_porcentaje = If(t.total <> 0, t.descuento / t.total, 0D),
                                                     .pto_vta_id = t.f.pto_vta_id,
                                                     .ptoVtaNro = getPtoVtaNro(t.f.pto_vta_id),
                                                     .esFactura = True,
                                                     .orden = If({"NOTA DE CREDITO", "NC COMPRA"}.Contains(t.f.tipo_factura.ToUpper), "20", "10") & t.f.tipo,
                                                     .Conceptos = If(t.f.lst_FacturaLinea.Exists(Function(x) x.orden_id > 0), "orden_id", ""),
                                                     .Productos = If(t.f.lst_FacturaLinea.Exists(Function(x) x.producto_stk_id > 0 Or x.producto_id > 0), "producto_stk_id", ""),
                                                     .Servicios = If(t.f.lst_FacturaLinea.Exists(Function(x) x.servicio_id > 0 Or (x.producto_stk_id = 0 And x.producto_id = 0 And x.orden_id = 0)), "servicio_id", ""),
                                                     .ordenFormaPago = idFP,
                                                     .formaPago = nombreFP,
                                                     .importePago = pagos.Sum(Function(x) x.Importe)
                                                    }
                                         ).Union(From t In
                                                     lstRec2
                                                 Let pagos = GetPagos(t.r.lst_Pago)
                                                 Let idFP = If(pagos.FirstOrDefault()?.Orden, 0)
                                                 Let nombreFP = pagos.FirstOrDefault()?.Nombre
                                                 Select New FilaComprobante() With {.v_Comprobante = t.vTipoComprobante & " " & t.r.tipo,
                                                                                     .fecha = t.r.fechahora.Date,
                                                                                     .comprobante = t.r.nro_recibo,
                                                                                     .entidad = t.r.Cliente.ApeyNom,
                                                                                     .cantProd = t.r.lst_ReciboLinea.Count,
                                                                                     .descuento = t.descuento,
                                                                                     .total = t.total,
                                                                                     .tipo = t.r.tipo,
                                                                                     .anulado = t.r.anulado,
                                                                                     .vTipoComprobante = t.vTipoComprobante,
                                                                                     .vPrefijoComprob = "",
                                                                                     .v_porcentaje = 0D,
                                                                                     .pto_vta_id = t.r.pto_vta_id,
                                                                                     .ptoVtaNro = getPtoVtaNro(t.r.pto_vta_id),
                                                                                     .esFactura = False,
                                                                                     .orden = "30" & t.r.tipo,
                                                                                     .Conceptos = "",
                                                                                     .Productos = "",
                                                                                     .Servicios = "",
                                                                                     .ordenFormaPago = idFP,
                                                                                     .formaPago = nombreFP,
                                                                                     .importePago = pagos.Sum(Function(x) x.Importe)
                                                                                     }
                                                     ).Union(From t In
                                                                 lstRem2
                                                             Let pagos = GetPagos(t.r.lst_Pago)
                                                             Let idFP = If(pagos.FirstOrDefault()?.Orden, 0)
                                                             Let nombreFP = pagos.FirstOrDefault()?.Nombre
                                                             Select New FilaComprobante() With {.v_Comprobante = t.pertenece & " " & If(t?.r.v_NroRemito, t.r.tipo),
                                                                    .fecha = t.r.fecha.Date,
                                                                    .comprobante = If(t?.r.v_NroRemito, t.r.nro),
                                                                    .entidad = t.r.get_Cliente_ApeyNom,
                                                                    .cantProd = -9,
                                                                    .descuento = 0D,
                                                                    .total = t.r.v_total,
                                                                    .tipo = t.r.tipo,
                                                                    .anulado = CInt(t.r.estado_id),
                                                                    .vTipoComprobante = t.pertenece,
                                                                    .vPrefijoComprob = Nothing,
                                                                    .v_porcentaje = 0D,
                                                                    .pto_vta_id = t.r.pto_vta_id,
                                                                    .ptoVtaNro = getPtoVtaNro(t.r.pto_vta_id),
                                                                    .esFactura = 0,
                                                                    .orden = Nothing,
                                                                    .Conceptos = Nothing,
                                                                    .Productos = Nothing,
                                                                    .Servicios = Nothing,
                                                                    .ordenFormaPago = idFP,
                                                                    .formaPago = nombreFP,
                                                                    .importePago = pagos.Sum(Function(x) x.Importe)
                                                                     }
                                               ).ToList

                                 End Sub)

            ' Started explicitly because it was created with New Task rather than Task.Run.
            tarea.Start()

            ' Keeps the progress form responsive by pumping messages until the task has completed;
            ' the loop exits normally only on RanToCompletion.
            While tarea.Status <> TaskStatus.RanToCompletion
                System.Windows.Forms.Application.DoEvents()
                If tarea.IsFaulted Then
                    ' tarea.Exception is an AggregateException that wraps the original error.
                    Throw tarea.Exception
                End If
            End While

            ' Closing the form here on success and again in the Catch means it is closed on both
            ' paths.
            FuncUtiles.CerrarBarraDeProgreso(frm)

        Catch ex As Exception
            ' Closes the progress form before passing the error on to the caller.
            FuncUtiles.CerrarBarraDeProgreso(frm)
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' One row per payment method group of a single document; Importe is the sum of that group's
    ''' ImportePesos.
    ''' </summary>
    Public Class PagoFila
        Public Property Nombre As String
        Public Property Orden As Integer
        Public Property Importe As Decimal

        Public Sub New(_nombre As String, _orden As Integer, _importe As Decimal)
            Me.Nombre = _nombre
            Me.Orden = _orden
            Me.Importe = _importe
        End Sub
    End Class

    ''' <summary>
    ''' A Nothing list gives an empty list, so callers get 0 as the amount and Nothing as the
    ''' method. Payments without a Forma_pago are dropped. The rest are grouped by method name and
    ''' order, and the groups keep the order in which each first appears. For example, cash 100,
    ''' card 200 and cash 50 give cash 150 followed by card 200, so the "first" method in
    ''' CargarDatos is the one used by the earliest payment.
    ''' </summary>
    Private Shared Function GetPagos(lstPago As List(Of pago)) As List(Of PagoFila)
        If lstPago Is Nothing Then
            Return New List(Of PagoFila)
        End If
        Dim pags = From p In lstPago Where p.Forma_pago IsNot Nothing
                   Group By p.Forma_pago.nombre, ordenFp = p.Forma_pago.orden Into Group

        Return (From p In pags
                Select New PagoFila(p.nombre, p.ordenFp, p.Group.Sum(Function(x) x.ImportePesos))).ToList
    End Function

    ''' <summary>
    ''' Customer invoices show the entity's own name. Otherwise fconf.GetString receives the
    ''' entity's first supplier (or Nothing when it has none), the key "Ver Proveedor" and the
    ''' entity name.
    ''' </summary>
    Private Function GetNombre(f As factura) As String
        If f.visFcCliente Then
            Return f.vEntidadApeYNom
        Else
            Return fconf.GetString(If(f.Entidad.lst_Proveedor.Any, f.Entidad.lst_Proveedor.First, Nothing), "Ver Proveedor", f.vEntidadApeYNom)
        End If
    End Function

    ''' <summary>
    ''' Because of Option Compare Text, Select Case matches regardless of case. Sales and debit
    ''' notes share one group, and purchases and purchase debit notes share another; any other type,
    ''' such as "NOTA DE CREDITO", is returned unchanged.
    ''' </summary>
    Function getTipoComprobante(tipo As String) As String
        Select Case tipo
            Case "VENTA", "NOTA DE DEBITO"
                Return "VENTA/DEBITO"
            Case "COMPRA", "ND COMPRA"
                Return "COMPRA/DEBITO"
            Case Else
                Return tipo
        End Select
    End Function

    ''' <summary>
    ''' Looks the id up in the cached point-of-sale list. A match is formatted by CerosAIzq with
    ''' width 4 and fill "0"; an unknown id gives "".
    ''' </summary>
    Private Function getPtoVtaNro(pto_vta_id As Integer) As String
        Dim _pv = ClsEnumerados.Instancia.lstPtoVta.Find(Function(x) x.id = pto_vta_id)
        If _pv IsNot Nothing Then
            Return FuncUtiles.CerosAIzq(CStr(_pv.nro), 4, "0", True)
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Row type bound to the report; each of the three projections sets every property, using
    ''' Nothing or 0 where a document kind has no value.
    ''' </summary>
    Public Class FilaComprobante
        Public Property v_Comprobante As String
        Public Property fecha As Date
        Public Property comprobante As String
        Public Property entidad As String
        Public Property cantProd As Decimal
        Public Property descuento As Decimal
        Public Property total As Decimal
        Public Property tipo As String
        Public Property anulado As Integer
        Public Property vTipoComprobante As String
        Public Property vPrefijoComprob As String
        Public Property v_porcentaje As Decimal
        Public Property pto_vta_id As Integer
        Public Property ptoVtaNro As String
        Public Property esFactura As Boolean
        Public Property orden As String
        Public Property Servicios As String
        Public Property Productos As String
        Public Property Conceptos As String
        Public Property formaPago As String
        Public Property ordenFormaPago As Integer
        Public Property importePago As Decimal
        Public Sub New()
        End Sub
    End Class

#Region "Designer"

    ''' <summary>
    ''' Header fields filled at the start of CargarDatos, before the rows are built.
    ''' </summary>
    Friend WithEvents txtFechaImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtSucursal As Telerik.Reporting.TextBox
    Friend WithEvents txtHasta As Telerik.Reporting.TextBox
    Friend WithEvents txtDesde As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox

#End Region

End Class
