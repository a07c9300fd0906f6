' Loads stock movements from MySQL and exposes per-row helpers for reports: the voucher label,
' year and month, a short state code and a signed quantity. The shared Fill functions each build
' one query, filling the SQL text and its parameters together, run it through a data adapter, and
' pass the table to CargarLista, which creates one oMovimiento per row through CargarFila.
' FillMovimientos also appends closing rows marked 'ACTUAL', so vCantidad and vCantidadActual
' split each result into movements within the period and the stock still held at its end.
Option Compare Text
Option Explicit On

Imports MySql.Data.MySqlClient
Imports modEntities
Imports modFunciones.FuncUtiles
Imports modEntities.ClsVariablesSesion

Public Class oMovimiento
    Inherits movimiento

    Public ReadOnly Property vComprobante As String
        Get
            ' Checks the voucher links in a fixed order and returns the first one set. For
            ' example, with remito_id 5 and factura_id 9 the result is "Re." plus the remito
            ' number, and the invoice is ignored. If no id is above zero, the result is an empty
            ' string.
            If remito_id > 0 Then
                Return "Re." & Remito.num_remito
            ElseIf factura_id > 0 Then
                Return Factura.v_PrefijoTipoNro
            ElseIf orden_linea_id > 0 Then
                Return "Ord." & Orden_linea.Orden.nro_orden
            ElseIf prefactura_id > 0 Then
                Return "Pre " & Prefactura.v_PrefijoNro
            Else
                Return ""
            End If
        End Get
    End Property

    ''' <summary>The movement of the same unit just before this one.</summary>
    Public Property vMovimientoAnterior As oMovimiento

    Public ReadOnly Property vAno As Integer
        Get
            Return fechahora.Year
        End Get
    End Property

    Public ReadOnly Property vMes As Integer
        Get
            Return fechahora.Month
        End Get
    End Property

    Public ReadOnly Property vEstadoM As String
        Get
            ' Option Compare Text makes these string cases case-insensitive, so "ingreso" also
            ' maps to "ING". Any name not listed is returned unchanged rather than shortened.
            Select Case Movimiento_estado.nombre
                Case "INGRESO"
                    Return "ING"
                Case "EGRESO"
                    Return "EGR"
                Case "TRASLADO"
                    Return "TRA"
                Case "RECIBIDO"
                    Return "REC"
                Case "REUBICADO INGRESO"
                    Return "REU-I"
                Case "REUBICADO EGRESO"
                    Return "REU-E"
                Case "NC-INGRESO"
                    Return "NC-I"
                Case "RE-ANULADO"
                    Return "RE-A"
                Case "NC-EGRESO"
                    Return "NC-E"
                Case "PENDIENTE RETIRO CLIENTE"
                    Return "PEND"
                Case "EGRESO AJUSTE STOCK"
                    Return "EAJUS"
                Case Else
                    Return Movimiento_estado.nombre
            End Select
        End Get
    End Property
    Public ReadOnly Property vCantidad As Integer
        Get
            ' Closing 'ACTUAL' rows count as 0 here, so totals over a period include only real
            ' movements. Other rows give +1 for an INGRESO effect, -1 for an EGRESO effect and 0
            ' for any other effect, such as NEUTRO.
            If estado = "ACTUAL" Then
                Return 0
            Else
                Dim efecto As String = Movimiento_estado.efecto
                If efecto = "INGRESO" Then
                    Return 1
                ElseIf efecto = "EGRESO" Then
                    Return -1
                Else
                    Return 0
                End If
            End If
        End Get
    End Property

    Public ReadOnly Property vCantidadActual As Integer
        Get
            ' This is the mirror of vCantidad: only the 'ACTUAL' closing rows give a nonzero
            ' value. That lets one list give both the period movement and the end balance.
            If estado = "ACTUAL" Then
                Dim efecto As String = Movimiento_estado.efecto
                If efecto = "INGRESO" Then
                    Return 1
                ElseIf efecto = "EGRESO" Then
                    Return -1
                Else
                    Return 0
                End If
            Else
                Return 0
            End If
        End Get
    End Property

    Public Shared Function FillMovimientos(fecha_desde As Date, fecha_hasta As Date, marca As String, sucId As Integer, ByRef _Conexion As MySqlConnection) As List(Of oMovimiento)
        Dim Lista As New List(Of oMovimiento)

        Using Cmd As New MySqlCommand
            With Cmd
                ' The first half of the union keeps dated movements in the range whose state has a
                ' non-neutral effect and is one of five listed names, limited to the session
                ' company's branches.
                .CommandText = " SELECT " & movimiento.CAMPOS & " FROM movimiento m 
 JOIN producto_stk ps ON ps.id=m.producto_stk_id
 JOIN producto p ON p.id=ps.producto_id
 JOIN movimiento_estado me on me.id=m.movimiento_estado_id 
 JOIN deposito d ON m.deposito_id = d.id 
 JOIN sector se ON d.sector_id = se.id 
 WHERE fechahora BETWEEN ?desde AND ?hasta AND me.efecto<>'NEUTRO' AND me.nombre IN ('INGRESO','EGRESO','EGRESO AJUSTE STOCK','NC-INGRESO','NC-EGRESO') AND sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ")
"
                ' Each optional filter is appended to both halves of the union, so both halves
                ' narrow the same way. Each parameter is added only once, in the second block, and
                ' that one value serves both placeholders.
                If marca.Length > 0 Then
                    .CommandText &= " AND marca = ?marca "
                End If
                If sucId > 0 Then
                    .CommandText &= " AND se.sucursal_id = ?sucursal_id "
                End If
                ' The second half adds one row per stock unit whose latest movement, by fechahora,
                ' has an INGRESO effect and is marked propio. The row is stamped with ?hasta and
                ' labelled 'ACTUAL', so it marks units still held at the end of the range.
                .CommandText &= "UNION
 SELECT m.id,?hasta,'ACTUAL',m.producto_stk_id,m.deposito_id,m.usuario_id,m.factura_id,m.orden_linea_id,m.remito_id,1 FROM producto_stk ps
 JOIN producto p ON p.id=ps.producto_id
 JOIN movimiento m ON ps.id = m.producto_stk_id AND m.id=(SELECT id FROM movimiento WHERE producto_stk_id=ps.id ORDER BY fechahora DESC LIMIT 1)
 JOIN movimiento_estado me ON me.id = m.movimiento_estado_id
 JOIN deposito d ON m.deposito_id = d.id
 JOIN sector se ON d.sector_id = se.id
 WHERE me.efecto ='INGRESO' AND m.propio AND se.sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ")
"
                If marca.Length > 0 Then
                    .CommandText &= " AND marca = ?marca "
                    .Parameters.AddWithValue("?marca", marca)
                End If
                If sucId > 0 Then
                    .CommandText &= " AND se.sucursal_id = ?sucursal_id "
                    .Parameters.AddWithValue("?sucursal_id", sucId)
                End If

                ' Both bounds go through FechaHoraDesdeInicio and FechaHoraHastaFin before
                ' binding. ?hasta also fills the date of every 'ACTUAL' row.
                .Parameters.AddWithValue("?desde", FechaHoraDesdeInicio(fecha_desde))
                .Parameters.AddWithValue("?hasta", FechaHoraHastaFin(fecha_hasta))
                .Connection = ClsVariablesSesion.Instancia.getConn

                Dim Dt As New DataTable
                Dim DtAdap = New MySqlDataAdapter(Cmd)
                DtAdap.Fill(Dt)
                CargarLista(Dt, Lista)
            End With

            Return Lista
        End Using
    End Function
    Private Shared Sub CargarLista(ByRef Dt As DataTable, ByRef Lista As List(Of oMovimiento))
        ' An empty table leaves Lista unchanged. Rows are added in the order the query returned
        ' them.
        If Dt.Rows.Count > 0 Then
            For Each Fila As DataRow In Dt.Rows
                Dim O As New oMovimiento
                CargarFila(Fila, O)

                Lista.Add(O)
            Next
        End If
    End Sub
    Public Shared Function FillMovimientosByFecha(fecha_desde As Date, fecha_hasta As Date, sucId As Integer, Optional ProductoID As Integer = 0, Optional DepID As Integer = 0, Optional propio As Boolean? = Nothing) As List(Of oMovimiento)
        Dim Lista As New List(Of oMovimiento)

        Using Cmd As New MySqlCommand
            With Cmd
                .Connection = ClsVariablesSesion.Instancia.getConn

                ' Returns every movement of one branch in the date range. ProductoID and DepID of
                ' 0 mean no filter on that column.
                .CommandText = "SELECT " & movimiento.CAMPOS & " FROM movimiento m
 JOIN producto_stk ps ON ps.id=m.producto_stk_id
 JOIN deposito d ON d.id=m.deposito_id
 JOIN sector s ON s.id=d.sector_id
 WHERE s.sucursal_id = ?sucursal_id AND fechahora BETWEEN ?desde AND ?hasta
"
                If ProductoID > 0 Then
                    .CommandText &= " AND ps.producto_id=?producto_id"
                    .Parameters.AddWithValue("?producto_id", ProductoID)
                End If
                If DepID > 0 Then
                    .CommandText &= " AND d.id=?deposito_id"
                    .Parameters.AddWithValue("?deposito_id", DepID)
                End If
                ' When propio is Nothing, both own and other movements are returned. True or False
                ' keeps only the matching ones.
                If propio.HasValue Then
                    .CommandText &= " AND m.propio=?propio"
                    .Parameters.AddWithValue("?propio", propio)
                End If
                ' Sorting by product and then by time puts each product's movements together in
                ' time order, so a caller can walk them one after another.
                .CommandText &= " ORDER BY ps.producto_id,m.fechahora"
                .Parameters.AddWithValue("?desde", FechaHoraDesdeInicio(fecha_desde))
                .Parameters.AddWithValue("?hasta", FechaHoraHastaFin(fecha_hasta))
                .Parameters.AddWithValue("?sucursal_id", sucId)

                Dim Dt As New DataTable
                Dim DtAdap = New MySqlDataAdapter(Cmd)
                DtAdap.Fill(Dt)
                CargarLista(Dt, Lista)
            End With

            Return Lista
        End Using
    End Function

    Public Shared Function FillMovimientosAnteriorFecha(fecha_desde As Date, sucId As Integer, Optional ProductoID As Integer = 0, Optional DepID As Integer = 0) As List(Of oMovimiento)
        Dim Lista As New List(Of oMovimiento)

        Using Cmd As New MySqlCommand
            With Cmd
                .Connection = ClsVariablesSesion.Instancia.getConn
                ' Returns the branch's movements strictly before the value built from fecha_desde,
                ' for example the history that comes before the FillMovimientosByFecha window. The
                ' result has no ORDER BY, so row order is not fixed.
                .CommandText = "SELECT " & movimiento.CAMPOS & " FROM movimiento m
 JOIN producto_stk ps ON ps.id=m.producto_stk_id
 JOIN deposito d ON d.id=m.deposito_id
 JOIN sector s ON s.id=d.sector_id
 WHERE s.sucursal_id = ?sucursal_id AND fechahora < ?desde 
"
                If ProductoID > 0 Then
                    .CommandText &= " AND ps.producto_id=?producto_id"
                    .Parameters.AddWithValue("?producto_id", ProductoID)
                End If
                If DepID > 0 Then
                    .CommandText &= " AND d.id=?deposito_id"
                    .Parameters.AddWithValue("?deposito_id", DepID)
                End If
                .Parameters.AddWithValue("?desde", FechaHoraDesdeInicio(fecha_desde))
                .Parameters.AddWithValue("?sucursal_id", sucId)

                Dim Dt As New DataTable
                Dim DtAdap = New MySqlDataAdapter(Cmd)
                DtAdap.Fill(Dt)
                CargarLista(Dt, Lista)
            End With

            Return Lista
        End Using
    End Function
    Public Shared Function FillMovimientosAnterior(fechahora As Date, lstProductoStkId As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of oMovimiento)
        Dim Lista As New List(Of oMovimiento)
        Using Cmd As New MySqlCommand
            ' An empty id list returns an empty list without running a query.
            If lstProductoStkId.Any Then
                With Cmd
                    .CommandText = "SELECT " & movimiento.CAMPOS & " FROM movimiento m
"
                    Dim vWhere As String = " WHERE m.propio "
                    ' A Date equal to Nothing is the default date value. In that case the time
                    ' bound is left out and the latest movement of any date is used.
                    If fechahora <> Nothing Then
                        vWhere &= " and fechahora < ?fechahora"
                        .Parameters.AddWithValue("?fechahora", fechahora)
                    End If
                    If Not lstProductoStkId Is Nothing Then
                        If lstProductoStkId.Any Then
                            Dim vIds As String = String.Join(",", lstProductoStkId)
                            vWhere &= $" AND producto_stk_id IN ({vIds})"
                        End If
                    End If
                    .CommandText &= vWhere & "
"
                    ' The subquery reuses the same WHERE clause to find each unit's latest own
                    ' fechahora, and the outer IN keeps the rows matching that unit and time. Two
                    ' movements of one unit with the same latest timestamp both come back.
                    .CommandText &= " AND CONCAT(producto_stk_id, ' ', fechahora) IN (SELECT CONCAT(producto_stk_id, ' ', max(fechahora)) 
"
                    .CommandText &= " FROM movimiento m " & vWhere & " GROUP BY producto_stk_id)"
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
End Class
