' Builds the SQL text that lists, for each customer and voucher, the current-account installments
' still owed, with one ledger row for the last paid installment and that row's process date. The
' shared function only composes the text. On request, it appends a filter that keeps only
' customers in one category or its direct subcategories.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Linq
Imports modEntidad
Imports System.Windows.Forms
Imports modEntities.enumeraciones
Imports modEntities

Partial Public Class rptMorososDistribuidoraBelvitix
    Inherits Telerik.Reporting.Report

    Partial Private Class Deuda
        Private Shared Function getConsulta(FiltrarMayorista As Boolean) As String
            Dim q As String = ""

            ' The innermost query sums debit minus credit per customer, voucher and installment
            ' for 'CTA CTE' payment forms and keeps positive balances. The middle query sets
            ' cobrado to one less than the lowest open installment and cuotas to the highest. For
            ' example, open installments 3 to 6 give cobrado 2 and cuotas 6, and an open
            ' installment 0 gives cobrado 0. The outer join picks one ledger row of installment
            ' cobrado that lies outside the invoice's process.
            q = "
SELECT procesoId_DeLaFactura, t2.entidad_id, cobrado, t2.cuotas, convenio, t2.debe, t2.haber, importe, l3.vencimiento, p3.fechahora,venc_cuota,imp_cuota 
FROM( 
   SELECT procesoId_DeLaFactura, entidad_id, comprobante, IF(MIN(cuota)>0,MIN(cuota),1)-1 AS cobrado, MAX(cuota) AS cuotas, convenio, debe, haber, importe,venc_cuota,imp_cuota 
   FROM( 
       SELECT MAX(IF(ISNULL(f.id),0,f.proceso_id)) AS procesoId_DeLaFactura, l.entidad_id, l.comprobante, l.cuota, fp.nombre AS convenio, 
                                                   sum(l.debe) AS debe, sum(l.haber) AS haber, sum(l.debe)-sum(l.haber) AS importe,l.vencimiento as venc_cuota,IF(l.proceso_id=f.proceso_id AND l.cuota=MAX(l.cuota),l.debe,0) as imp_cuota 
       FROM libro_diario l 
       LEFT JOIN factura f ON f.proceso_id=l.proceso_id 
       JOIN proceso p ON p.id=l.proceso_id 
       JOIN cuenta c ON c.id=l.cuenta_id 
       JOIN forma_pago fp ON fp.cuenta_id=l.cuenta_id 
       JOIN entidad e ON e.id=l.entidad_id 
       WHERE fp.tipo IN ('CTA CTE') 
       GROUP BY l.entidad_id, l.comprobante, l.cuota 
       HAVING importe > 0) AS t1 
GROUP BY t1.entidad_id,t1.comprobante) AS t2 
LEFT JOIN libro_diario l3 ON l3.id = (SELECT l2.id 
                                       FROM libro_diario l2  
                                       WHERE l2.comprobante = t2.comprobante AND l2.entidad_id = t2.entidad_id AND l2.cuota=t2.cobrado 
                                                                               AND l2.proceso_id <> t2.procesoId_DeLaFactura 
                                       LIMIT 1) 
LEFT JOIN proceso p3 ON p3.id=l3.proceso_id 
"

            If FiltrarMayorista Then
                Dim ID_CATEGORIA_MAYORISTA As String = parametro.GetValor("ID CATEGORIA MAYORISTA", "8", "Id de la categoria que corresponde a los mayoristas")
                Dim idCategoria As Integer = 0
                ' If the text doesn't parse, idCategoria stays at 0.
                Integer.TryParse(ID_CATEGORIA_MAYORISTA, idCategoria)
                ' The id is concatenated as an Integer, so only digits reach the SQL. Matching on
                ' id or padre_id covers the category and its children.
                q &= " 
                WHERE
	            t2.entidad_id IN (
		            SELECT
			            entidad_id
		            FROM
			            cliente_cliente_cat
		            WHERE
			            cliente_categoria_id IN (
				            SELECT
					            id
				            FROM
					            cliente_categoria
				            WHERE
					            padre_id = " & idCategoria.ToString() & " OR id = " & idCategoria.ToString() & "))"
            End If

            Return q
        End Function

    End Class
End Class
