' Fills the report's crosstabs from libro_diario entries and lays out its summary panels.
' CargarCrosstab turns entries into rows of payment-method id, name, amount and related amount,
' taken either from entries joined to invoices or from entries alone. StringFromLista builds the
' comma-separated account ids that CargarCrosstab's strCuentas filter parses. AcomodarControles
' fits each panel to its text box and stacks the panels in a fixed order.
Option Compare Text
Option Strict Off
Imports Telerik.Reporting
Imports System.Drawing
Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Expressions

Imports modWebServices.FiscalData.Servicio
Imports modFiscal


Imports modEntities
Imports modFunciones
Imports modRecursos.Recursos
Imports MySql.Data.MySqlClient
Imports modReportes.rptGeneralVentas

Partial Public Class rptGeneralVentas
    Inherits Telerik.Reporting.Report


    Private Sub CargarCrosstab(ByVal crossTab As Crosstab, ByVal lstLD As List(Of libro_diario), ByVal total As Decimal, Optional ByVal lstFactJoin As List(Of factura) = Nothing, Optional ByVal tipoFact As String = "", Optional ByVal strCuentas As String = "", Optional ByVal enListaProcesos As Boolean? = Nothing, Optional ByVal lstProcesosIdsContiene As List(Of Integer) = Nothing)

        ' Split never returns Nothing, so an empty strCuentas gives an empty list, which turns the
        ' account filter off; a non-numeric piece makes CInt throw.
        Dim lstCuentasId = strCuentas.Split({","c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(s) CInt(s)).ToList
        If lstFactJoin IsNot Nothing Then
            ' Entries are matched to invoices by proceso_id, so an entry whose process has two
            ' invoices yields two rows and its importe is counted twice.
            crossTab.DataSource = (From a In lstLD.Join(lstFactJoin, Function(l) l.proceso_id, Function(f) f.proceso_id,
                                                   Function(l, f) New With {l, f})
                                   Where a.l.forma_pago_id IsNot Nothing AndAlso a.l.moneda_id > 1 AndAlso If(lstCuentasId Is Nothing OrElse lstCuentasId.Count = 0,
                                                                                                                True,
                                                                                                                lstCuentasId.Contains(a.l.forma_pago.cuenta_id))
                                   Select formaPago = a.l.forma_pago, a.l.cuenta_id, importe = a.l.importe, a.l.v_relacion).Select(Function(a) New With {.fpid = If(a.formaPago IsNot Nothing, a.formaPago.id, a.cuenta_id),
                                           .formaPago = If(a.formaPago IsNot Nothing, a.formaPago.nombre, ""),
                                           .importe = a.importe, .importeOC = a.v_relacion}).ToList
            ' With invoices given, only entries with moneda_id above 1 are used, and the amount
            ' comes from importe.
            Return
        End If

        ' Without invoices, only entries with moneda_id equal to 1 are used, and the amount comes
        ' from v_importe. In both paths fpid falls back to cuenta_id when there is no forma_pago.
        crossTab.DataSource = (From l In lstLD Where l.forma_pago_id IsNot Nothing AndAlso l.moneda_id = 1
                               Select formaPago = l.forma_pago, l.cuenta_id, importe = l.v_importe, l.v_relacion).Select(Function(a) New With {.fpid = If(a.formaPago IsNot Nothing, a.formaPago.id, a.cuenta_id),
                                   .formaPago = If(a.formaPago IsNot Nothing, a.formaPago.nombre, ""),
                                   .importe = a.importe, .importeOC = a.v_relacion}).ToList
    End Sub

    ''' <summary>
    ''' Joins the account ids with commas, for example ids 3 and 7 give "3,7," and then "3,7"; an
    ''' empty list gives an empty string.
    ''' </summary>
    Private Function StringFromLista(ByVal lstCta As List(Of cuenta)) As String
        Dim strLista = ""
        For Each c In lstCta
            strLista += c.id & ","
        Next
        If strLista.Length > 0 Then
            strLista = strLista.Remove(strLista.Length - 1)
        End If
        Return strLista

    End Function


    Private Sub AcomodarControles()

        ' Each panel's height is first set to the Bottom of its text box, so every Bottom used for
        ' stacking below is already final.
        pnlFacCont.Size = New SizeU(pnlFacCont.Size.Width, txtFactContado.Bottom)
        pnlFacCred.Size = New SizeU(pnlFacCred.Size.Width, txtFactCred.Bottom)
        pnlFacNC.Size = New SizeU(pnlFacNC.Size.Width, txtFactNC.Bottom)
        pnlFacND.Size = New SizeU(pnlFacND.Size.Width, txtFactND.Bottom)
        pnlFacTotal.Size = New SizeU(pnlFacTotal.Size.Width, txtFactTotal.Bottom)
        pnlCosto.Size = New SizeU(pnlCosto.Size.Width, txtCosto.Bottom)
        pnlUtil.Size = New SizeU(pnlUtil.Size.Width, txtUtilidad.Bottom)
        pnlAjustes.Size = New SizeU(pnlAjustes.Size.Width, txtBonificacion.Bottom)
        pnlACobr.Size = New SizeU(pnlACobr.Size.Width, txtACobr.Bottom)
        pnlRecCont.Size = New SizeU(pnlRecCont.Size.Width, txtRecContado.Bottom)
        pnlRecEntr.Size = New SizeU(pnlRecEntr.Size.Width, txtRecEntrega.Bottom)
        pnlCobr.Size = New SizeU(pnlCobr.Size.Width, txtCobr.Bottom)
        pnlRecTotal.Size = New SizeU(pnlRecTotal.Size.Width, txtRecTotal.Bottom)

        ' Each panel is placed at the Bottom of the one before it, so the chain must run in this
        ' order; pnlFacCont stays where it is.
        pnlFacCred.Top = pnlFacCont.Bottom
        pnlFacNC.Top = pnlFacCred.Bottom
        pnlFacND.Top = pnlFacNC.Bottom
        pnlFacTotal.Top = pnlFacND.Bottom
        pnlCosto.Top = pnlFacTotal.Bottom
        pnlUtil.Top = pnlCosto.Bottom
        pnlAjustes.Top = pnlUtil.Bottom
        pnlACobr.Top = pnlAjustes.Bottom

        ' The receipts panels continue the same chain directly under pnlACobr.
        pnlRecCont.Top = pnlACobr.Bottom
        pnlRecEntr.Top = pnlRecCont.Bottom
        pnlCobr.Top = pnlRecEntr.Bottom
        pnlRecTotal.Top = pnlCobr.Bottom

    End Sub

End Class
