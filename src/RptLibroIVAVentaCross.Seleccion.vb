' Rebuilds the report's data when its province and point-of-sale selections change, by filtering
' the class's cached entities, invoices, fiscal batch lines and batches in a chain where each list
' narrows the next, then passing them to getSource and reloading the data source. The selections
' stored in the class are what make an unchanged rebind skip the rebuild. Option Compare Text
' makes the Select Case string tests below case-insensitive.
Option Compare Text

Imports modEntities

Partial Public Class RptLibroIVAVentaCross
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Holds the last result of getSource; it is replaced only when the selection changes.
    ''' </summary>
    Private consulta As Object

    Private Sub rptLibroIVAVentaCross_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        ' Starting from the stored provinces means a hidden province parameter always counts as
        ' unchanged.
        Dim lstIdsProv = lstIdsProvSelecionadas
        Dim lstIdsPtoVta = New List(Of Integer)()
        Dim processingReport = CType(sender, Telerik.Reporting.Processing.Report)
        If Me.ReportParameters("parProvincia").Visible Then
            lstIdsProv = New List(Of Integer)()
            For Each val As Object In processingReport.Parameters("parProvincia").Value
                lstIdsProv.Add(CInt(val))
            Next
        End If

        For Each val As Object In processingReport.Parameters("parPtoVta").Value
            lstIdsPtoVta.Add(CInt(val))
        Next

        ' For example, stored {1,2} and new {1,3} have equal counts, but Except leaves {2}, so the
        ' data is rebuilt.
        If lstIdsProv.Count() <> lstIdsProvSelecionadas.Count() OrElse
            lstIdsProvSelecionadas.Except(lstIdsProv).ToList().Count > 0 OrElse
            lstIdsPtoVta.Count <> lstIdsPtoVtaSelecionados.Count OrElse
            lstIdsPtoVtaSelecionados.Except(lstIdsPtoVta).ToList().Count > 0 Then
            lstIdsProvSelecionadas = lstIdsProv
            lstIdsPtoVtaSelecionados = lstIdsPtoVta

            ' An empty province selection leaves no entities, and so no invoices, lines or
            ' batches.
            Dim lstEnti As List(Of entidad) = Me.lstEnti.Where(Function(x) lstIdsProvSelecionadas.Contains(x.Localidad.Provincia.id)).ToList()

            Dim lstFact As List(Of factura) = (From f In Me.lstFc
                                               Join enti In lstEnti On f.entidad_id Equals enti.id
                                               Select f).ToList()

            lstFact = lstFact.Where(Function(f) lstIdsPtoVtaSelecionados.Contains(f.Pto_vta.id)).ToList()

            Dim lstFiscalLoteLinea As List(Of fiscal_lote_linea) = (From x In Me.lstLoteLinea
                                                                    Join fact In lstFact On x.factura_id Equals fact.id
                                                                    Select x).ToList()

            ' The join is not distinct, so a batch appears once for each of its matching lines.
            Dim lstFiscal_Lote As List(Of fiscal_lote) = (From x In Me.lstFl
                                                          Join fll In lstFiscalLoteLinea On x.id Equals fll.fiscal_lote_id
                                                          Select x).ToList()

            consulta = getSource(lst, lstFact, lstEnti, lstFiscalLoteLinea, lstFiscal_Lote)
            CargarDataSource()
        End If
    End Sub

#Region "FUNCIONES"

    Private Function getOrdenImp(l As oLibroDiario) As Integer
        Dim i As modEntities.impuesto = modEntities.ClsEnumerados.Instancia.lst_impuesto.Find(Function(x) x.cuenta_id = l.impid)
        If Not i Is Nothing Then
            Return i.orden
        Else
            ' Taxes with no catalog entry sort after all known ones.
            Return Integer.MaxValue
        End If
    End Function

    Private Function getOrdenFac(f As modEntities.factura) As Integer
        ' Sorts sales first (10), then credit notes (20), debit notes (30), and any other type
        ' (40).
        Select Case f.tipo_factura
            Case "VENTA"
                Return 10
            Case "NOTA DE CREDITO"
                Return 20
            Case "NOTA DE DEBITO"
                Return 30
            Case Else
                Return 40
        End Select
    End Function

    ''' <summary>
    ''' Uses the same four cases as getOrdenFac, so group labels follow that order.
    ''' </summary>
    Private Function getComprobanteTipo(f As modEntities.factura) As String
        Select Case f.tipo_factura
            Case "VENTA"
                Return "FACTURAS"
            Case "NOTA DE CREDITO"
                Return "CREDITOS"
            Case "NOTA DE DEBITO"
                Return "DEBITOS"
            Case Else
                Return "OTROS"
        End Select
    End Function

    ''' <summary>
    ''' Pairs a Boolean key with its display text.
    ''' </summary>
    Private Class Booleano
        Property id As Boolean
        Property valor As String

        Public Sub New(i As Boolean, val As String)
            id = i
            valor = val
        End Sub
    End Class

#End Region

End Class
