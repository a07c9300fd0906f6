' Fills an invoice report from one invoice and the session. The header comes from the branch and
' company, and the client and payment condition come from the invoice. The detail rows are built
' from the invoice lines sorted by description. Up to four text fields summarize card, cheque and
' current-account payments, and the rounded total ends the report. CargarDatos drives all of it
' and calls the two price helpers for each line. Option Compare Text makes every string comparison
' here ignore case.
Option Compare Text

Imports modEntities
Imports modFunciones

Partial Public Class rptFacturaNoConciliadaSrJalravio

    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub CargarDatos(VariableSesion As ClsVariablesSesion, Factura As modEntities.factura)
        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        tbxNumFactura.Value = Factura.nro_factura
        tbxFechaFactura.Value = Factura.fecha
        ' Any invoice type other than VENTA is printed in a label that stays hidden otherwise.
        If Factura.tipo_factura <> "VENTA" Then
            txtNoVenta.Value = Factura.tipo_factura
            txtNoVenta.Visible = True
        End If

        'cargo datos de la empresa
        tbxSucursal.Value = VariableSesion.Sucursal.nombre
        tbxRazonSocial.Value = VariableSesion.Empresa.razonsocial
        tbxDireccion.Value = VariableSesion.Sucursal.direccion
        tbxTelefono.Value = VariableSesion.Sucursal.telefono


        'cargo datos S.R.
        tbxSr.Value = Factura.Entidad.ApeyNom
        tbxDomicilio.Value = Factura.Entidad.domicilio

        'condicion de venta
        tbxCondicionDeVenta.Value = Factura.vDetalleFormaPago

        'cargamos datos de las lineas

        'creamos la consulta linq para ordenar por nombre del Producto
        Dim q = From fl As modEntities.factura_linea In Factura.lst_FacturaLinea
                Select orden = 1, fl.id, fl.cantidad, fl.descripcion, precioUnitario = getPrecioUnitarioDeImpresion(fl), precioTotalLinea = getPrecioTotalLineaDeImpresion(fl)
                        Order By descripcion

        ' ToList runs the query, so the price helpers are called here. Each invoice line becomes
        ' one detail row of the report.
        Dim detailsData = q.ToList()
        Me.DataSource = detailsData

        'Creando el detalle de los Pagos
        Dim VarTarjetas As String = ""
        Dim VarChCliente As String = ""


        ' Cash and current-account payments are left out here; the rest are taken in forma_pago_id
        ' order.
        For Each pg As modEntities.pago In Factura.lst_Pago.Where(Function(p) p.Forma_pago.tipo <> "EFECTIVO" And p.Forma_pago.tipo <> "CTA CTE").OrderBy(Function(p) p.forma_pago_id).ToList
            ' A payment counts as a card payment when its card record has a positive id. Otherwise
            ' it counts as a cheque when its cheque movement does, and it is skipped when neither
            ' does.
            If pg.PagoTarjeta.id > 0 Then
                VarTarjetas += "Tjetas: " + String.Format("{0:c}", pg.PagoTarjeta.importe) + " " + pg.PagoTarjeta.Tarjeta_Cobro.Tarjeta.nombre + " Lt:" + CStr(pg.PagoTarjeta.Lote_.nro_lote) + " Cp:" + CStr(pg.PagoTarjeta.cupon)
                tbxCampo1.Value += VarTarjetas
            ElseIf pg.ChequeMovimiento.id > 0 Then
                VarChCliente += pg.ChequeMovimiento.Cheque.vDetalle
            End If
        Next
        'Sumama la CtaCte
        Dim Entrega As String = ""
        Dim Cuotas As String = ""
        If Factura.lst_Pago.Exists(Function(p) p.Forma_pago.tipo = "CTA CTE") Then
            ' Entrega sums ImportePesos of every payment that is not CTA CTE, including cash. For
            ' example, cash 100 plus card 50 gives "Entrega: " followed by 150 in currency format.
            Entrega = "Entrega: " + String.Format("{0:c}", Factura.lst_Pago.FindAll(Function(p) p.Forma_pago.tipo <> "CTA CTE").Sum(Function(p) p.ImportePesos))
            ' With several CTA CTE payments, Cuotas keeps only the text of the last one.
            For Each pg As modEntities.pago In Factura.lst_Pago.Where(Function(p) p.Forma_pago.tipo = "CTA CTE").ToList
                Cuotas = "Cuotas (" + CStr(pg.PagoCtaCte.cuotas) + "): " + String.Format("{0:c}", pg.v_importe_cuota)
            Next
        End If


        tbxCampo1.Value = VarTarjetas
        tbxCampo2.Value = VarChCliente
        tbxCampo3.Value = Entrega
        tbxCampo4.Value = Cuotas
        ' A field becomes visible only when its text has more than one character, so empty
        ' summaries stay hidden.
        If tbxCampo1.Value.Length > 1 Then
            tbxCampo1.Visible = True
        End If
        If tbxCampo2.Value.Length > 1 Then
            tbxCampo2.Visible = True
        End If
        If tbxCampo3.Value.Length > 1 Then
            tbxCampo3.Visible = True
        End If
        If tbxCampo4.Value.Length > 1 Then
            tbxCampo4.Visible = True
        End If

        tbxTotal.Value = String.Format("{0:c2}", Math.Round(Factura.v_TotalFactura, 2))
    End Sub
    ''' <summary>
    ''' For type A invoices the price excludes VAT: subtotal minus VAT amount plus VAT bonification,
    ''' rounded, then divided by quantity. For example, 121 − 21 + 0 = 100 and 100 / 4 = 25.00.
    ''' Other invoice types divide the subtotal, VAT included.
    ''' </summary>
    Private Function getPrecioUnitarioDeImpresion(facturaLinea As modEntities.factura_linea) As Decimal
        Dim PU As Decimal = 0
        If facturaLinea.Factura.tipo = "A" Then
            PU = Math.Round((Math.Round(facturaLinea.v_Subtotal - facturaLinea.v_montoIvaPeso + facturaLinea.v_iva_bonificacion, 2)) / facturaLinea.cantidad, 2)

        Else
            PU = Math.Round(facturaLinea.v_Subtotal / facturaLinea.cantidad, 2)

        End If
        Return PU
    End Function
    ''' <summary>
    ''' Type A invoices use the same net amount as the unit price, without dividing. Other types
    ''' return the subtotal unrounded.
    ''' </summary>
    Private Function getPrecioTotalLineaDeImpresion(facturaLinea As modEntities.factura_linea) As Decimal

        Dim SubTotal As Decimal = 0

        If facturaLinea.Factura.tipo = "A" Then
            SubTotal = Math.Round(facturaLinea.v_Subtotal - facturaLinea.v_montoIvaPeso + facturaLinea.v_iva_bonificacion, 2)
        Else
            SubTotal = facturaLinea.v_Subtotal
        End If
        Return SubTotal

    End Function

End Class
