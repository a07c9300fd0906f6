''' <summary>
''' A row of RptLibroIVAVentaCross's cross table (getSource): the voucher and its client, its totals, one journal
''' line's amount under its column (dato), and the keys and titles it groups by per fiscal batch (LF) or final consumer (CF).
''' </summary>
Friend NotInheritable Class FilaLibroIVAVenta(Of T0, T1, T2, T3, T4, T5, T6, T7, T8, T9, T10, T11, T12, T13, T14, T15, T16, T17, T18, T19, T20, T21, T22, T23, T24, T25, T26, T27, T28, T29, T30, T31, T32)
    Public Property abreviacion As T0
    Public Property tipo As T1
    Public Property cliente As T2
    Public Property cuit As T3
    Public Property fiscal_lote_id As T4
    Public Property consumidor_final As T5
    ''' <summary>
    ''' True for final-consumer invoices or type "T". For these, and for voided invoices, getSource
    ''' puts "CONSUMIDOR FINAL" in iva and leaves cuit empty.
    ''' </summary>
    Public Property iva As T6
    Public Property nro_factura As T7
    Public Property comprobante_tipo As T8
    Public Property proceso_id As T9
    Public Property fecha As T10
    ''' <summary>
    ''' neto, no_gravado and exento repeat the whole invoice's totals on each of its rows, which is
    ''' why CargarDataSource sums only the first row of each group.
    ''' </summary>
    Public Property neto As T11
    Public Property no_gravado As T12
    Public Property exento As T13
    ''' <summary>
    ''' getOrdenImp gives Integer.MaxValue for taxes not in the list, and getOrdenFac gives 10, 20,
    ''' 30 or 40 by voucher type.
    ''' </summary>
    Public Property orden_imp As T14
    Public Property orden_fac As T15
    ''' <summary>
    ''' Tax accounts get the sign-flipped amount here and in importe, while other accounts get 0
    ''' here and the raw amount in importe.
    ''' </summary>
    Public Property impuesto As T16
    Public Property importe As T17
    Public Property suntuario As T18
    Public Property cuenta As T19
    ''' <summary>
    ''' dato holds the account description for tax accounts and "TOTAL" for the others. Three or
    ''' more distinct values turn the page landscape.
    ''' </summary>
    Public Property dato As T20
    Public Property cuenta_id As T21
    Public Property pto_vta_id As T22
    ''' <summary>
    ''' For an invoice in a fiscal batch these five hold the batch id, a number built from point of
    ''' sale and batch, the closing date, an empty abbreviation and "Z". Otherwise they hold the
    ''' invoice's own values.
    ''' </summary>
    Public Property agruparLF As T23
    Public Property agruparLFNroFac As T24
    Public Property agruparLFFecha As T25
    Public Property agruparLFAbreviacion As T26
    Public Property agruparLFTipo As T27
    ''' <summary>
    ''' These five take the batch values only when the invoice is also final-consumer or type "T".
    ''' </summary>
    Public Property agruparCF As T28
    Public Property agruparCFNroFac As T29
    Public Property agruparCFFecha As T30
    Public Property agruparCFAbreviacion As T31
    Public Property agruparCFTipo As T32

    ''' <summary>
    ''' getSource passes the arguments by position, so adding or moving a parameter shifts every
    ''' value after it.
    ''' </summary>
    Public Sub New(abreviacion As T0, tipo As T1, cliente As T2, cuit As T3, fiscal_lote_id As T4, consumidor_final As T5, iva As T6,
                   nro_factura As T7, comprobante_tipo As T8, proceso_id As T9, fecha As T10, neto As T11, no_gravado As T12, exento As T13,
                   orden_imp As T14, orden_fac As T15, impuesto As T16, importe As T17, suntuario As T18, cuenta As T19, dato As T20,
                   cuenta_id As T21, pto_vta_id As T22, agruparLF As T23, agruparLFNroFac As T24, agruparLFFecha As T25, agruparLFAbreviacion As T26,
                   agruparLFTipo As T27, agruparCF As T28, agruparCFNroFac As T29, agruparCFFecha As T30, agruparCFAbreviacion As T31,
                   agruparCFTipo As T32)
        Me.abreviacion = abreviacion : Me.tipo = tipo : Me.cliente = cliente : Me.cuit = cuit : Me.fiscal_lote_id = fiscal_lote_id
        Me.consumidor_final = consumidor_final : Me.iva = iva : Me.nro_factura = nro_factura : Me.comprobante_tipo = comprobante_tipo
        Me.proceso_id = proceso_id : Me.fecha = fecha : Me.neto = neto : Me.no_gravado = no_gravado : Me.exento = exento : Me.orden_imp = orden_imp
        Me.orden_fac = orden_fac : Me.impuesto = impuesto : Me.importe = importe : Me.suntuario = suntuario : Me.cuenta = cuenta : Me.dato = dato
        Me.cuenta_id = cuenta_id : Me.pto_vta_id = pto_vta_id : Me.agruparLF = agruparLF : Me.agruparLFNroFac = agruparLFNroFac
        Me.agruparLFFecha = agruparLFFecha : Me.agruparLFAbreviacion = agruparLFAbreviacion : Me.agruparLFTipo = agruparLFTipo
        Me.agruparCF = agruparCF : Me.agruparCFNroFac = agruparCFNroFac : Me.agruparCFFecha = agruparCFFecha
        Me.agruparCFAbreviacion = agruparCFAbreviacion : Me.agruparCFTipo = agruparCFTipo
    End Sub
End Class
