' Finds delivery orders linked to a set of invoices through their delivery lines and invoice
' lines. Each row is tagged with the invoice id it was reached from.
Option Explicit On

Imports MySql.Data.MySqlClient
Imports modEntities

Public Class oOrden_entrega
    Inherits orden_entrega

    Public Property factura_id() As Integer


    Public Shared Function FillListByFacturaIds(FacturaIDs As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of oOrden_entrega)
        Dim Lista As New List(Of oOrden_entrega)
        Using Cmd As New MySqlCommand
            ' An empty list skips the query and returns an empty list, which also avoids an empty
            ' IN ().
            If FacturaIDs.Count > 0 Then
                With Cmd
                    Dim FacturaIDstring As String = ""
                    For Each f As Integer In FacturaIDs
                        FacturaIDstring &= CStr(f) & ","
                    Next
                    ' Removes the trailing comma left by the loop. For ids 3 and 7, "3,7," becomes
                    ' "3,7".
                    FacturaIDstring = FacturaIDstring.Remove(FacturaIDstring.Length - 1)
                    ' The join produces one row per matching delivery line. A delivery order with
                    ' several lines on the same invoice therefore appears several times.
                    .CommandText = "SELECT " & CAMPOS & ",fl.factura_id FROM orden_entrega o
JOIN orden_entrega_linea oel ON oel.orden_entrega_id=o.id
JOIN factura_linea fl ON fl.id=oel.factura_linea_id
WHERE fl.factura_id IN (" & FacturaIDstring & ")"

                    .Connection = _Conexion

                    Dim Dt As New DataTable
                    Dim DtAdap = New MySqlDataAdapter(Cmd)
                    DtAdap.Fill(Dt)
                    CargarLista(Dt, Lista)
                End With
            End If
            Return Lista
        End Using
    End Function
    Private Shared Sub CargarLista(ByRef Dt As DataTable, ByRef Lista As List(Of oOrden_entrega))
        If Dt.Rows.Count > 0 Then
            For Each Fila As DataRow In Dt.Rows
                Dim O As New oOrden_entrega
                CargarFila(Fila, O)
                ' A null invoice id is stored as 0, so callers can treat 0 as "no invoice".
                If Fila("factura_id") IsNot DBNull.Value Then O.factura_id = CInt(Fila("factura_id")) Else O.factura_id = 0
                Lista.Add(O)
            Next
        End If
    End Sub

End Class
