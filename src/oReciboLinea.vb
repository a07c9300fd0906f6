' Returns the receipt lines of non-cancelled receipts whose process date falls in a range, each
' tagged with the user id of the invoice it pays. FillCobrosVendedor builds a MySQL query that
' joins receipt, invoice and process, then narrows it by branch and by reconciliation state. It
' fills a DataTable on the session connection and turns each row into an oReciboLinea through the
' inherited CargarFila.
Imports modEntities
Public Class oReciboLinea
    Inherits recibo_linea
    Public Property vendedor_id As Integer
    Public Shared Function FillCobrosVendedor(ByVal Desde As Date, Hasta As Date, Optional lstSucursales As List(Of sucursal) = Nothing, Optional ByVal conciliados As Boolean? = Nothing) As List(Of oReciboLinea)

        Using Cmd As New MySql.Data.MySqlClient.MySqlCommand


            Dim lst As New List(Of oReciboLinea)
            With Cmd
                .CommandText = "SELECT f.usuario_id as vendedor_id," & CAMPOS & " FROM recibo_linea " & prefijo & "
 JOIN recibo rb ON r.recibo_id=rb.id
 JOIN factura f ON f.id=r.factura_id
 JOIN proceso p ON p.id=rb.proceso_id
 WHERE DATE(p.fechahora) BETWEEN ?desde AND ?hasta AND ISNULL(rb.anulado) "
                ' With no list given, the session company's branches are used. An empty list
                ' returns an empty result without querying, since IN () would be invalid SQL.
                If lstSucursales Is Nothing Then lstSucursales = ClsVariablesSesion.Instancia.Empresa.lstSucursal
                If lstSucursales.Count = 0 Then Return lst
                ' Branch ids 1 and 3 give IN (1,3).
                .CommandText = .CommandText & " AND rb.sucursal_id IN (" & String.Join(",", lstSucursales.Select(Function(x) x.id).ToArray()) & ")
"
                ' A Nothing value passes neither test, so no reconciliation filter is added.
                If conciliados Then
                    .CommandText = .CommandText & " AND rb.conciliado
"
                ElseIf conciliados = False Then
                    .CommandText = .CommandText & " AND NOT rb.conciliado
"
                End If
                .Parameters.AddWithValue("?desde", Desde)
                .Parameters.AddWithValue("?hasta", Hasta)
                .Connection = ClsVariablesSesion.Instancia.getConn

                Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter(Cmd)
                Dim dt As New DataTable
                da.Fill(dt)

                For Each R As DataRow In dt.Rows
                    Dim o As New oReciboLinea
                    o.CargarFila(R, o)
                    ' A null user id becomes 0.
                    If R("vendedor_id") IsNot DBNull.Value Then
                        o.vendedor_id = R("vendedor_id")
                    Else
                        o.vendedor_id = 0
                    End If
                    lst.Add(o)
                Next
            End With
            Return lst
        End Using
    End Function
End Class
