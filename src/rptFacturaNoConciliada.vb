' Fills the non-reconciled invoice report from session data and one invoice: header text boxes,
' line rows as the data source, and four summary boxes built from the payments. Each invoice line
' becomes a row whose printed unit and line prices come from the two helper functions. The rows
' are bound sorted by description. Option Compare Text makes every literal comparison below
' case-insensitive, such as "VENTA", "CTA CTE" and "A".
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities

Partial Public Class rptFacturaNoConciliada
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub CargarDatos(VariableSesion As ClsVariablesSesion, Factura As modEntities.factura)
        Me.tbxNumFactura.Value = Factura.nro_factura
        Me.tbxFechaFactura.Value = CStr(Factura.fecha)
        ' Any invoice type other than VENTA is printed in a box that is otherwise hidden.
        If Factura.tipo_factura <> "VENTA" Then
            Me.txtNoVenta.Value = Factura.tipo_factura
            Me.txtNoVenta.Visible = True
        End If
        Me.tbxSucursal.Value = VariableSesion.Sucursal.nombre
        Me.tbxRazonSocial.Value = VariableSesion.Empresa.razonsocial
        Me.tbxDireccion.Value = VariableSesion.Sucursal.direccion
        Me.tbxTelefono.Value = VariableSesion.Sucursal.telefono
        Me.tbxSr.Value = Factura.Entidad.ApeyNom
        Me.tbxDomicilio.Value = Factura.Entidad.domicilio
        Me.tbxCondicionDeVenta.Value = Factura.vDetalleFormaPago

        ' The first argument is the constant 1 for every row. The last two values are the printed
        ' prices, which depend on the invoice's tipo.
        Dim lst = From fl In Factura.lst_FacturaLinea Select New FilaLineaNoConciliada(Of Integer, Integer, Decimal, String, Decimal, Decimal)(1, fl.id, fl.cantidad, fl.descripcion,
                                                                                                                            getPrecioUnitarioDeImpresion(fl),
                                                                                                                            getPrecioTotalLineaDeImpresion(fl))

        Me.DataSource = lst.OrderBy(Function(a) a.descripcion).ToList()

        Dim tjs As String = ""
        Dim cts As String = ""
        ' Cash and current-account payments are skipped here. The rest are taken in forma_pago_id
        ' order and sorted into card text or cheque text, depending on which linked record has a
        ' positive id.
        For Each pg As pago In Factura.lst_Pago.Where(Function(p) p.Forma_pago.tipo <> "EFECTIVO" And p.Forma_pago.tipo <> "CTA CTE").OrderBy(Function(p) p.forma_pago_id).ToList
            If pg.PagoTarjeta.id > 0 Then
                tjs &= "Tjetas: " & String.Format("{0:c}", pg.PagoTarjeta.importe) & " " & pg.PagoTarjeta.Tarjeta_Cobro.Tarjeta.nombre & " Lt:" & pg.PagoTarjeta.Lote_.nro_lote & " Cp:" & pg.PagoTarjeta.cupon
                Me.tbxCampo1.Value &= tjs
            ElseIf pg.ChequeMovimiento.id > 0 Then
                ' Cheque details are concatenated directly, with no separator between cheques.
                cts &= pg.ChequeMovimiento.Cheque.vDetalle
            End If
        Next

        Dim Entrega As String = ""
        Dim Cuota As String = ""
        If Factura.lst_Pago.Exists(Function(p) p.Forma_pago.tipo = "CTA CTE") Then
            ' Entrega is the currency-formatted sum of ImportePesos over every payment that is not
            ' CTA CTE, using the current culture's format.
            Entrega = "Entrega: " & String.Format("{0:c}", Factura.lst_Pago.FindAll(Function(p) p.Forma_pago.tipo <> "CTA CTE").Sum(Function(p) p.ImportePesos))


            For Each pg As pago In Factura.lst_Pago.Where(Function(p) p.Forma_pago.tipo = "CTA CTE").ToList
                ' Cuota is reassigned on each pass, so with several CTA CTE payments only the last
                ' one is printed.
                Cuota = "Cuotas (" & pg.PagoCtaCte.cuotas & "): " & String.Format("{0:c}", pg.v_importe_cuota)
            Next
        End If

        Me.tbxCampo1.Value = tjs
        Me.tbxCampo2.Value = cts
        Me.tbxCampo3.Value = Entrega
        Me.tbxCampo4.Value = Cuota
        ' A box becomes visible only when its text is longer than one character, so empty
        ' summaries stay hidden.
        If Me.tbxCampo1.Value.Length > 1 Then Me.tbxCampo1.Visible = True
        If Me.tbxCampo2.Value.Length > 1 Then Me.tbxCampo2.Visible = True
        If Me.tbxCampo3.Value.Length > 1 Then Me.tbxCampo3.Visible = True
        If Me.tbxCampo4.Value.Length > 1 Then Me.tbxCampo4.Visible = True
        Me.tbxTotal.Value = CStr(Factura.v_TotalFactura)
    End Sub

    ''' <summary>
    ''' For type A, the unit price is the net amount divided by quantity, rounded to two places. For
    ''' example, subtotal 121, IVA 21 and bonificacion 0 give a net of 100; with quantity 3 that
    ''' yields 33.33. Other types divide the subtotal directly.
    ''' </summary>
    Private Function getPrecioUnitarioDeImpresion(facturaLinea As factura_linea) As Decimal
        Dim _precioUnitario As Decimal = 0
        If facturaLinea.Factura.tipo = "A" Then
            _precioUnitario = Math.Round((Math.Round(facturaLinea.v_Subtotal - facturaLinea.v_montoIvaPeso + facturaLinea.v_iva_bonificacion, 2) / facturaLinea.cantidad), 2)
        Else
            _precioUnitario = Math.Round(facturaLinea.v_Subtotal / facturaLinea.cantidad, 2)
        End If
        Return _precioUnitario
    End Function

    ''' <summary>
    ''' For type A, the line total is the same net amount rounded to two places. Other types return
    ''' the subtotal unrounded.
    ''' </summary>
    Private Function getPrecioTotalLineaDeImpresion(facturaLinea As factura_linea) As Decimal
        Dim _precioTotalLinea As Decimal = 0
        If facturaLinea.Factura.tipo = "A" Then
            _precioTotalLinea = Math.Round(facturaLinea.v_Subtotal - facturaLinea.v_montoIvaPeso + facturaLinea.v_iva_bonificacion, 2)
        Else
            _precioTotalLinea = facturaLinea.v_Subtotal
        End If
        Return _precioTotalLinea
    End Function

End Class
