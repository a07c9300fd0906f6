' Loads the lines, stock items, products and product calculations for a set of invoices in a few
' batched queries, then links them onto each invoice object in memory. Product ids are gathered
' from both the lines and their stock items, so a single product query covers both paths. Lines
' without a stock item or product get a new empty object instead.
Option Strict Off
Imports modEntities
Imports modWebServices
Imports modFunciones
Imports modRecursos
Imports modPermisos
Imports modFiscal
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Newtonsoft.Json

Partial Public Class RptLibroIVAVentaCross
    Inherits Telerik.Reporting.Report


    Private Sub CargarRelaciones(ByRef lstFc As List(Of factura), ByRef lstProcIds As List(Of Integer))

        ' Invoice ids are de-duplicated so all lines are fetched in one batch call.
        Dim lstProcFcIds As List(Of Integer) = lstFc.Select(Function(x) x.id).Distinct.ToList
        Dim lstLinea As List(Of factura_linea) = factura_linea.FillListByFacturaIDS(lstProcFcIds, ClsVariablesSesion.Instancia.getConn)
        Dim lstLibroDiario As List(Of libro_diario) = libro_diario.FillListByProcesoIds(lstProcIds.ToList, ClsVariablesSesion.Instancia.getConn)
        ' Only positive ids count; zero or negative means the line has no stock item.
        Dim lstStkIds As List(Of Integer) = lstLinea.Where(Function(f) f.producto_stk_id > 0).Select(Function(f) f.producto_stk_id).Distinct.ToList
        Dim lstStk As List(Of producto_stk) = producto_stk.FillListByIds(lstStkIds, ClsVariablesSesion.Instancia.getConn)
        Dim lstProdIds As List(Of Integer) = lstLinea.Where(Function(f) f.producto_id > 0).Select(Function(f) f.producto_id).Distinct.ToList

        ' Adds products reached only through a stock item; the next Distinct removes ids that came
        ' from both sources.
        lstProdIds.AddRange(lstStk.Select(Function(x) x.producto_id).Distinct.ToList)
        Dim lstProdIds2 As List(Of Integer) = lstProdIds.Distinct.ToList

        Dim lstCalcs As List(Of producto_calculo) = producto_calculo.FillListByProductoIds(lstProdIds2, ClsVariablesSesion.Instancia.getConn)
        Dim lstProductos As List(Of producto) = producto.FillListByIds(lstProdIds2, ClsVariablesSesion.Instancia.getConn)


        For Each pcf As factura In lstFc
            ' Lines are matched from the batch by factura_id, so an invoice with no lines gets an
            ' empty list.
            pcf.lst_FacturaLinea = lstLinea.FindAll(Function(x) x.factura_id = pcf.id)

            For Each pLin As factura_linea In pcf.lst_FacturaLinea

                pLin.Factura = pcf

                If pLin.producto_stk_id > 0 Then
                    pLin.Producto_stk = lstStk.Find(Function(x) x.id = pLin.producto_stk_id)
                    pLin.Producto_stk.Producto = lstProductos.Find(Function(x) x.id = pLin.Producto_stk.producto_id)
                    ' Calculations are keyed by the stock item's producto_id, not the line's.
                    pLin.Producto_stk.Producto.lstProductoCalculo = lstCalcs.FindAll(Function(x) x.producto_id = pLin.Producto_stk.producto_id)
                Else
                    ' The property is never left unset on a line.
                    pLin.Producto_stk = New producto_stk
                End If

                If pLin.producto_id > 0 Then
                    pLin.Producto = lstProductos.Find(Function(x) x.id = pLin.producto_id)
                    pLin.Producto.lstProductoCalculo = lstCalcs.FindAll(Function(x) x.producto_id = pLin.producto_id)
                Else
                    pLin.Producto = New producto
                End If

            Next

        Next

    End Sub

End Class
