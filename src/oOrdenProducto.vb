' Lists products placed on orders for a brand within a date range, for the session's current
' branch. Each row fills the inherited order-product fields plus the order's date, number and
' notes.
Option Explicit On
Option Strict On

Imports MySql.Data.MySqlClient
Imports modEntities

Public Class oOrdenProducto
    Inherits orden_producto_stk

    Public Property fecha_hora As Date
    Public Property nro_orden As String
    Public Property observaciones As String
    ''' <summary>
    ''' Copies only non-null columns, so a null leaves that field at its default value.
    ''' </summary>
    Private Shared Sub CargarFila(ByRef Fila As DataRow, ByRef O As oOrdenProducto)
        If Fila("producto_stk_id") IsNot DBNull.Value Then O.producto_stk_id = CInt(Fila("producto_stk_id"))
        If Fila("orden_id") IsNot DBNull.Value Then O.orden_id = CInt(Fila("orden_id"))
        If Fila("precio_pactado") IsNot DBNull.Value Then O.precio_pactado = CDec(Fila("precio_pactado"))
    End Sub
    Public Shared Function FillListByMarca(ByRef _Conexion As MySqlConnection, desde As Date, hasta As Date, marca As String) As List(Of oOrdenProducto)
        Dim Lista As New List(Of oOrdenProducto)
        Using Cmd As New MySqlCommand
            With Cmd
                ' Rows are matched on DATE(fecha_hora) against plain dates, so every time on the
                ' hasta day is included.
                .CommandText = "SELECT " & CAMPOS & ",fecha_hora, ord.nro_orden, ord.observaciones FROM orden_producto_stk o
JOIN orden ord ON ord.id=o.orden_id
JOIN producto_stk ps ON ps.id=o.producto_stk_id 
JOIN producto p ON p.id=ps.producto_id
WHERE p.marca LIKE ?marca AND DATE(fecha_hora) BETWEEN ?desde AND ?hasta AND sucursal_id =?sucursal_id"
                ' The brand is wrapped in % wildcards, so any brand containing the text matches.
                ' An empty marca matches every brand.
                .Parameters.AddWithValue("?marca", "%" & marca & "%")
                .Parameters.AddWithValue("?desde", desde.Date)
                .Parameters.AddWithValue("?hasta", hasta.Date)
                ' The branch comes from the session, not from a parameter, so results follow
                ' whichever branch is current.
                .Parameters.AddWithValue("?sucursal_id", modEntities.ClsVariablesSesion.Instancia.Sucursal.id)
                .Connection = _Conexion

                Dim Dt As New DataTable
                Dim DtAdap = New MySqlDataAdapter(Cmd)
                DtAdap.Fill(Dt)
                If Dt.Rows.Count > 0 Then
                    For Each fila As DataRow In Dt.Rows
                        Dim O As New oOrdenProducto
                        CargarFila(fila, O)
                        If fila("fecha_hora") IsNot DBNull.Value Then O.fecha_hora = Date.Parse(fila("fecha_hora").ToString)
                        If fila("nro_orden") IsNot DBNull.Value Then O.nro_orden = CStr(fila("nro_orden"))
                        If fila("observaciones") IsNot DBNull.Value Then O.observaciones = CStr(fila("observaciones"))
                        Lista.Add(O)
                    Next
                End If
            End With
        End Using
        Return Lista
    End Function
End Class
