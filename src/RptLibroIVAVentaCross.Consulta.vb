' Builds the rows of a VAT sales book from journal entries, joining each entry to its invoice, the
' customer entity, and any fiscal lot line and fiscal lot for that invoice. The invoice is found
' by matching the entry's proceso_id to either an invoice's proceso_id or an invoice's anulado
' value. Option Compare Text makes comparisons such as f.tipo = "T" ignore case. Each joined row
' becomes one FilaLibroIVAVenta, with the names blanked and the grouping keys chosen per invoice.
Option Compare Text
Imports modEntities
Imports modFiscal
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modFunciones
Partial Public Class RptLibroIVAVentaCross
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The invoice, lot line and lot joins are outer joins that fall back to a new default object,
    ''' so an id of 0 means no match. The entity join is inner, so rows whose invoice has no
    ''' matching entity are dropped. An entry that matches several records yields one row per
    ''' combination.
    ''' </summary>
    Private Function getSource(lst As List(Of oLibroDiario), lstFc As List(Of modEntities.factura), lstEnti As List(Of modEntities.entidad), lstLoteLinea As List(Of modEntities.fiscal_lote_linea), lstFl As List(Of modEntities.fiscal_lote))
        ' If the account is in lstImp, both amount columns get the negated amount: -121 becomes
        ' 121 and 121. Otherwise the first is 0 and the second keeps -121 under the label "TOTAL".
        ' With a fiscal lot, the grouping columns switch to the lot key, the padded
        ' point-of-sale-lot number, the closing date and type "Z". The last five columns do this
        ' only for consumer-final or "T" invoices.
        Return (From l In lst
                Group Join auxF In lstFc On l.proceso_id Equals auxF.proceso_id Into tmpAuxf = Group
                From f_orig In tmpAuxf.DefaultIfEmpty(New factura)
                Group Join auxFA In lstFc On l.proceso_id Equals auxFA.anulado Into tmpAuxfA = Group
                From f_anu In tmpAuxfA.DefaultIfEmpty(New factura)
                Select l, f = If(f_orig.id > 0, f_orig, f_anu)
                Join e In lstEnti On f.entidad_id Equals e.id
                Group Join auxll In lstLoteLinea On f.id Equals auxll.factura_id Into tmpll = Group
                From ll In tmpll.DefaultIfEmpty(New fiscal_lote_linea)
                Group Join auxfl In lstFl On ll.fiscal_lote_id Equals auxfl.id Into tmpfl = Group
                From fl In tmpfl.DefaultIfEmpty(New fiscal_lote)
                Select New FilaLibroIVAVenta(Of String, String, String, String, Integer, Boolean, String, String,
                              String, Integer, Date, Decimal, Decimal, Decimal, Integer, Integer, Decimal, Decimal, Decimal, String, String, Integer, Integer, Integer, String, Date, String, String, Integer,
                              String, Date, String, String)(
                                  f.vAbreviacionTipoFac, f.tipo,
                                  If(f.anulado > 0, "ANULADO",
                                  If(f.vConsumidorFinal Or f.tipo = "T", "CONSUMIDOR FINAL",
                                  e.AyN)), If(f.anulado > 0 Or f.vConsumidorFinal Or f.tipo = "T", "", e.cuitOdni), ll.fiscal_lote_id,
                                  f.vConsumidorFinal Or f.tipo = "T",
                                  If(f.anulado > 0 Or f.vConsumidorFinal Or f.tipo = "T",
                                  "CONSUMIDOR FINAL", e.iva), f.nro_factura, getComprobanteTipo(f), f.proceso_id, f.fecha, f.vTotalNetoFactura, f.vTotalNoGravadoFactura, f.vTotalExentoFactura, getOrdenImp(l), getOrdenFac(f),
                                  If(lstImp.Contains(l.cuenta_id), l.v_Importe * -1, 0), If(lstImp.Contains(l.cuenta_id), l.v_Importe * -1, l.v_Importe), l.suntuario, l.Cuenta.descripcion, If(lstImp.Contains(l.cuenta_id), l.Cuenta.descripcion, "TOTAL"), l.cuenta_id, f.pto_vta_id, If(fl.id > 0, ll.fiscal_lote_id, f.proceso_id),
                                   If(fl.id > 0, CStr(f.Pto_vta.nro).CerosAIzq(4) & "-" & CStr(fl.nro_lote).CerosAIzq(8), f.nro_factura), If(fl.id > 0, fl.fecha_cierre, f.fecha), If(fl.id > 0, "", f.vAbreviacionTipoFac), If(fl.id > 0, "Z", f.tipo),
                                    If(fl.id > 0 AndAlso (f.vConsumidorFinal Or f.tipo = "T"), ll.fiscal_lote_id, f.proceso_id), If(fl.id > 0 AndAlso (f.vConsumidorFinal Or f.tipo = "T"), CStr(f.Pto_vta.nro).CerosAIzq(4) & "-" & CStr(fl.nro_lote).CerosAIzq(8), f.nro_factura), If(fl.id > 0 AndAlso (f.vConsumidorFinal Or f.tipo = "T"), fl.fecha_cierre, f.fecha), If(fl.id > 0 AndAlso (f.vConsumidorFinal Or f.tipo = "T"), "", f.vAbreviacionTipoFac), If(fl.id > 0 AndAlso (f.vConsumidorFinal Or f.tipo = "T"), "Z", f.tipo)
                              )).ToList
    End Function

End Class
