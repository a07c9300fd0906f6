' Builds listing rows for invoices, receipts and transfer notes within a date range and branch. It
' runs MySQL queries and turns each result row into an oComprobantes instance. FillListVentas runs
' only the invoice query. FillListComprobantes runs three queries on one shared command and
' appends invoices, then receipts, then transfer notes to a single list. The private Cargar*
' routines map rows to instances, putting empty strings, zero or the 1900-01-01 sentinel in place
' of DBNull. Option Compare Text makes every string comparison here case-insensitive, including
' the Select Case labels and the conciliados checks.
Option Compare Text
Imports modEntities
Imports MySql.Data.MySqlClient

Public Class oComprobantes
    ''' <summary>
    ''' Cache behind Producto_stk. It stays Nothing until the getter first runs, or until the setter
    ''' assigns it.
    ''' </summary>
    Private _produtco_stk As producto_stk
    Public Property lstfacturalinea As List(Of factura_linea)
    Public Property factura_id As Integer
    Public Property producto_stk_id As Integer
    Public Property tipo_factura As String
    Public Property pto_vta_id As Integer
    ''' <summary>
    ''' The 1900-01-01 sentinel means "no date"; the loaders also assign it when the fecha column is
    ''' null.
    ''' </summary>
    Public Property fecha As Date = CDate("1900-01-01")
    Public Property tipo As String = ""
    Public Property comprobante As String = ""
    Public Property entidad As String = ""
    Public Property total As Decimal = 0
    Public Property cantProd As Integer = 0
    Public Property descuento As Decimal = 0
    Public Property otroDato As String = ""
    Public Property recaudado As Decimal = 0
    ''' <summary>
    ''' Stays 0 when the query has no anulado column, as with FillListVentas.
    ''' </summary>
    Public Property anulado As Integer
    Public Property Producto_stk As producto_stk
        Get
            ' Lazy load: the first Get creates the instance and queries it only when
            ' producto_stk_id is above 0. Later Gets return the cached object even if
            ' producto_stk_id has changed, unless the setter first puts Nothing back.
            If _produtco_stk Is Nothing Then
                _produtco_stk = New producto_stk
                If _producto_stk_id > 0 Then
                    _produtco_stk.FillByproducto_stk(Me.producto_stk_id, ClsVariablesSesion.Instancia.getConn)
                End If
            End If
            Return _produtco_stk
        End Get
        Set(value As producto_stk)
            _produtco_stk = value
        End Set
    End Property
    Public Sub New()
        pto_vta_id = 0
    End Sub
    Public ReadOnly Property v_porcentaje As Decimal
        Get
            ' The result is a ratio, not a percentage. For example, descuento 20 and total 180
            ' (total is already net of bonificacion) give about 0.111. A zero or negative total
            ' returns 0, which also avoids dividing by zero.
            If total > 0 Then
                Return descuento / total
            Else
                Return 0
            End If
        End Get
    End Property
    Public ReadOnly Property v_Comprobante As String
        Get
            ' Joins the grouped type and the letter with one space. For example, tipo_factura
            ' "VENTA" and tipo "A" give "VENTA/DEBITO A". Receipts and transfer notes have an
            ' empty tipo_factura, so only tipo shows, for example "RECIBOS".
            Dim pre = vTipoComprobante
            If pre <> "" And tipo <> "" Then
                pre = pre + " "
            End If
            pre = pre + tipo
            Return pre
        End Get
    End Property
    Public ReadOnly Property vTipoComprobante As String
        Get
            ' Sales with their debit notes, and purchases with theirs, share one label. Credit
            ' notes and any other value fall through and keep the raw tipo_factura text.
            Select Case tipo_factura
                Case "VENTA", "NOTA DE DEBITO"
                    Return "VENTA/DEBITO"
                Case "COMPRA", "ND COMPRA"
                    Return "COMPRA/DEBITO"
                Case Else
                    Return tipo_factura
            End Select
        End Get
    End Property
    Public ReadOnly Property vPrefijoComprob As String
        Get
            ' Short prefix per document family. Unknown or empty tipo_factura gives an empty
            ' prefix.
            Select Case tipo_factura
                Case "VENTA", "COMPRA"
                    Return "Fc"
                Case "NOTA DE DEBITO", "ND COMPRA"
                    Return "ND"
                Case "NOTA DE CREDITO", "NC COMPRA"
                    Return "NC"
                Case Else
                    Return ""
            End Select
        End Get
    End Property
    Public Function FillListVentas(ByVal Desde As Date, ByVal Hasta As Date) As List(Of oComprobantes)
        Dim lst As New List(Of oComprobantes)
        Using Comm As New MySqlCommand
            Comm.CommandText = "SELECT f.tipo_factura, f.id,f.fecha AS fecha,f.tipo AS tipo,f.nro_factura AS comprobante,CONCAT(e.apellido,', ',e.nombre) as entidad,f.ticket_proforma as otroDato,
 (SUM(fl.cantidad*fl.precio)-sum(fl.bonificacion)) as total,sum(fl.bonificacion) as descuento,sum(fl.cantidad) as cantProd,
 (select sum(importe) from pago p join forma_pago fo on fo.id=p.forma_pago_id where p.factura_id=f.id and fo.tipo in ('EFECTIVO','METAL','TARJETA')) as recaudado
 FROM factura f
 JOIN factura_linea as fl ON f.id = fl.factura_id
 JOIN entidad e ON e.id = f.entidad_id
 WHERE f.fecha BETWEEN ?fdesde AND ?fhasta 
 AND f.sucursal_id = ?sucursal_id 
 GROUP BY f.id ORDER BY f.nro_factura,f.fecha"
            With Comm.Parameters
                ' The time part is stripped, so both bounds are midnight of the given days.
                .AddWithValue("?fdesde", Desde.Date)
                .AddWithValue("?fhasta", Hasta.Date)
                .AddWithValue("?sucursal_id", ClsVariablesSesion.Instancia.Sucursal.id)
            End With
            ' The adapter's Fill opens the session connection if it is closed, and returns it to
            ' its previous state afterwards.
            Comm.Connection = ClsVariablesSesion.Instancia.getConn
            Dim Sda As New MySqlDataAdapter(Comm)
            Dim Dt As New DataTable
            Sda.Fill(Dt)
            CargarComprobanteFacturas(Dt, lst)
            Return lst
        End Using
    End Function
    ''' <summary>
    ''' conciliados "AMBOS" applies no reconciliation filter, "SI" keeps only reconciled documents,
    ''' and any other value keeps only unreconciled ones. A sucursalSeleccionada of 0 means the
    ''' session branch. Transfer notes are never filtered by conciliados.
    ''' </summary>
    Public Function FillListComprobantes(ByVal fdesde As Date, ByVal fhasta As Date, Optional conciliados As String = "AMBOS", Optional sucursalSeleccionada As Integer = 0) As List(Of oComprobantes)
        Dim lst As New List(Of oComprobantes)
        Using Comm As New MySqlCommand
            Comm.CommandText = "SELECT f.tipo_factura, f.id,f.fecha AS fecha,f.tipo AS tipo,f.nro_factura AS comprobante,f.anulado as anulado,CONCAT(e.apellido,', ',e.nombre) as entidad,f.ticket_proforma as otroDato,
 (SUM(fl.cantidad*fl.precio)-sum(fl.bonificacion)) as total,sum(fl.bonificacion) as descuento,sum(fl.cantidad) as cantProd,
 (select sum(importe) from pago p join forma_pago fo on fo.id=p.forma_pago_id where p.factura_id=f.id and fo.tipo in ('EFECTIVO','METAL','TARJETA')) as recaudado, f.pto_vta_id
 FROM factura f
 JOIN factura_linea as fl ON f.id = fl.factura_id
 JOIN entidad e ON e.id = f.entidad_id
 WHERE f.fecha BETWEEN ?fdesde AND ?fhasta 
 AND f.sucursal_id = ?sucursal_id 
"
            ' The text is appended before GROUP BY, so it extends the WHERE clause.
            If conciliados <> "AMBOS" Then
                Comm.CommandText &= IIf(conciliados = "SI", " AND f.conciliado", " AND NOT f.conciliado") & vbCrLf
            End If
            Comm.CommandText += " GROUP BY f.id ORDER BY f.nro_factura,f.fecha"
            ' The command and its parameter collection are reused for all three queries and never
            ' cleared. Each query therefore adds its own parameter names, and the transfer-note
            ' query relies on ?sucursal_id still being present from here.
            Comm.Parameters.AddWithValue("?fdesde", fdesde.Date)
            Comm.Parameters.AddWithValue("?fhasta", fhasta.Date)
            If sucursalSeleccionada = 0 Then
                Comm.Parameters.AddWithValue("?sucursal_id", ClsVariablesSesion.Instancia.Sucursal.id)
            Else
                Comm.Parameters.AddWithValue("?sucursal_id", sucursalSeleccionada)
            End If
            Comm.Connection = ClsVariablesSesion.Instancia.getConn
            Dim Sda As New MySqlDataAdapter(Comm)
            Dim Dt As New DataTable
            Sda.Fill(Dt)
            ' Invoices go into the list first. Receipts and transfer notes are appended after
            ' them, with no later re-sort.
            CargarComprobanteFacturas(Dt, lst)

            ' Receipt query. tipo is the literal 'R' (relabelled later), and total and recaudado
            ' are both the sum of the receipt lines. DATE() drops the time so the whole last day
            ' matches.
            Comm.CommandText = "SELECT '' as tipo_factura, r.fechahora AS fecha,'R' AS tipo,r.nro_recibo AS comprobante,r.anulado, CONCAT(e.apellido,', ',e.nombre) as entidad,SUM(rl.importe) as total,SUM(rl.importe) as recaudado, r.pto_vta_id
 FROM recibo r
 JOIN recibo_linea as rl ON r.id = rl.recibo_id
 JOIN entidad as e ON e.id = r.cliente_id
 WHERE DATE(r.fechahora) BETWEEN ?fdesdeRec AND ?fhastaRec AND r.sucursal_id = ?sucursal_id_recibo
"
            If conciliados <> "AMBOS" Then
                Comm.CommandText &= IIf(conciliados = "SI", " AND r.conciliado", " AND NOT r.conciliado") & vbCrLf
            End If
            ' GROUP BY r.id collapses the line join to one row per receipt.
            Comm.CommandText += " GROUP BY r.id
 ORDER BY r.nro_recibo,r.fechahora
"
            ' Distinct names are used because ?fdesde and ?fhasta are already in the collection
            ' from the invoice query.
            Comm.Parameters.AddWithValue("?fdesdeRec", fdesde.Date)
            Comm.Parameters.AddWithValue("?fhastaRec", fhasta.Date)
            ' Branch choice follows the same rule as the invoice query: 0 means the session
            ' branch.
            If sucursalSeleccionada = 0 Then
                Comm.Parameters.AddWithValue("?sucursal_id_recibo", ClsVariablesSesion.Instancia.Sucursal.id)
            Else
                Comm.Parameters.AddWithValue("?sucursal_id_recibo", sucursalSeleccionada)
            End If
            Comm.Connection = ClsVariablesSesion.Instancia.getConn
            Dim sdaREC As New MySqlDataAdapter(Comm)
            Dim dtREC As New DataTable
            sdaREC.Fill(dtREC)
            CargarComprobanteRecibos(dtREC, lst)

            ' Transfer notes touching the branch either way. When the branch is the origin, the
            ' row is "REMITOS DE EGRESO", dated by fechahora, with the destination company and
            ' branch as entidad. Otherwise it is "REMITOS DE INGRESO", dated by entregado, with
            ' the origin as entidad. total sums material quantity times the currency rate, further
            ' multiplied by the parent currency rate when one exists: cantidad 3, cotizacion 2,
            ' parent 10 gives 60, and 6 without a parent. cantProd counts distinct lines because
            ' the material joins multiply rows.
            Comm.CommandText = "SELECT '' as tipo_factura,r.anulado, if(r.sucursal_origen_id=?sucursal_id, r.fechahora, r.entregado) AS fecha,if(r.sucursal_origen_id=?sucursal_id,'REMITOS DE EGRESO','REMITOS DE INGRESO') AS tipo,r.num_remito AS comprobante,if(r.sucursal_origen_id=?sucursal_id,concat(ed.razonsocial,' ',sd.nombre),concat(eo.razonsocial,' ',so.nombre)) as entidad,SUM(cm.cantidad*(IFNULL(mo.cotizacion*mdep.cotizacion, mo.cotizacion))) as total,count(DISTINCT rl.id) as cantProd
 FROM remito r
 JOIN remito_linea as rl ON r.id = rl.remito_id
 JOIN sucursal so ON so.id = r.sucursal_origen_id
 JOIN empresa eo on eo.id=so.empresa_id
 JOIN sucursal sd ON sd.id = r.sucursal_destino_id
 JOIN empresa ed on ed.id=sd.empresa_id
 JOIN producto_stk ps ON ps.id = rl.producto_stk_id
 JOIN costo_material cm ON cm.producto_stk_id=ps.id
 JOIN material m ON m.id=cm.material_id
 JOIN moneda mo ON mo.id=m.moneda_id
 LEFT JOIN moneda mdep ON mdep.id=mo.moneda_depende_id
 WHERE (r.sucursal_origen_id = ?sucursal_id OR r.sucursal_destino_id = ?sucursal_id)
 AND ((r.sucursal_origen_id=?sucursal_id AND DATE(r.fechahora) BETWEEN ?fdesdeR AND ?fhastaR) OR (r.sucursal_destino_id=?sucursal_id AND DATE(r.entregado) BETWEEN ?fdesdeR AND ?fhastaR))
 GROUP BY r.id
 ORDER BY fecha, r.num_remito
"
            ' The branch here is the ?sucursal_id already added for the invoice query, which is
            ' the session branch unless sucursalSeleccionada was given.
            Comm.Parameters.AddWithValue("?fdesdeR", fdesde.Date)
            Comm.Parameters.AddWithValue("?fhastaR", fhasta.Date)
            Comm.Connection = ClsVariablesSesion.Instancia.getConn
            Dim sdaRem As New MySqlDataAdapter(Comm)
            Dim dtRem As New DataTable
            sdaRem.Fill(dtRem)
            ' These rows keep the order of this query (fecha, then number) behind the invoices and
            ' receipts.
            CargarComprobanteRemitos(dtRem, lst)
        End Using
        Return lst
    End Function
    ''' <summary>
    ''' Maps invoice rows. pto_vta_id, id and anulado are read only when the column exists, because
    ''' FillListVentas does not select pto_vta_id or anulado. Any other missing column would throw
    ''' when indexed. An empty table leaves the list unchanged.
    ''' </summary>
    Private Sub CargarComprobanteFacturas(ByRef Dt As DataTable, ByRef Lista As List(Of oComprobantes))
        If Dt.Rows.Count > 0 Then
            For Each mRow As DataRow In Dt.Rows
                Dim cmp As New oComprobantes
                If mRow("comprobante") IsNot DBNull.Value Then
                    cmp.comprobante = CStr(mRow("comprobante"))
                Else
                    cmp.comprobante = ""
                End If
                If mRow("tipo") IsNot DBNull.Value Then
                    cmp.tipo = CStr(mRow("tipo"))
                Else
                    cmp.tipo = ""
                End If
                If mRow("fecha") IsNot DBNull.Value Then
                    ' Parses the value's text form, so both the formatting and the parsing follow
                    ' the current culture.
                    cmp.fecha = DateTime.Parse(mRow("fecha").ToString)
                Else
                    cmp.fecha = CDate("1900-01-01 00:00:00")
                End If
                If mRow("entidad") IsNot DBNull.Value Then
                    cmp.entidad = CStr(mRow("entidad"))
                Else
                    cmp.entidad = ""
                End If
                If mRow("total") IsNot DBNull.Value Then
                    cmp.total = CDec(mRow("total"))
                Else
                    cmp.total = 0
                End If
                If mRow("descuento") IsNot DBNull.Value Then
                    cmp.descuento = CDec(mRow("descuento"))
                Else
                    cmp.descuento = 0
                End If
                If mRow("cantProd") IsNot DBNull.Value Then
                    cmp.cantProd = CInt(mRow("cantProd"))
                Else
                    cmp.cantProd = 0
                End If
                If mRow("otroDato") IsNot DBNull.Value Then
                    cmp.otroDato = CStr(mRow("otroDato"))
                Else
                    cmp.otroDato = ""
                End If
                If mRow("recaudado") IsNot DBNull.Value Then
                    cmp.recaudado = CDec(mRow("recaudado"))
                Else
                    cmp.recaudado = 0
                End If
                If mRow("tipo_factura") IsNot DBNull.Value Then
                    cmp.tipo_factura = CStr(mRow("tipo_factura"))
                Else
                    cmp.tipo_factura = ""
                End If
                If mRow.Table.Columns.Contains("pto_vta_id") Then
                    If mRow("pto_vta_id") IsNot DBNull.Value Then
                        cmp.pto_vta_id = CInt(mRow("pto_vta_id"))
                    Else
                        cmp.pto_vta_id = 0
                    End If
                End If
                If mRow.Table.Columns.Contains("id") Then
                    If mRow("id") IsNot DBNull.Value Then
                        cmp.factura_id = CInt(mRow("id"))
                    Else
                        cmp.factura_id = 0
                    End If
                End If
                If mRow.Table.Columns.Contains("anulado") Then
                    If mRow("anulado") IsNot DBNull.Value Then
                        cmp.anulado = CInt(mRow("anulado"))
                    Else
                        cmp.anulado = 0
                    End If
                End If
                ' Non-blank otroDato is shown after the number. "0001-123" with "45" becomes
                ' "0001-123  (45)", with two spaces. A blank value leaves the number unchanged.
                If cmp.otroDato.Trim.Length > 0 Then
                    cmp.comprobante += "  (" + cmp.otroDato + ")"
                End If
                ' Turns the receipt code into its display label. Invoice types pass through
                ' unchanged.
                cmp.tipo = ModificarTipo(cmp.tipo)

                Lista.Add(cmp)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Maps receipt rows. descuento, cantProd and factura_id stay 0. pto_vta_id is read without a
    ''' column check, so the receipt query must keep selecting it.
    ''' </summary>
    Private Sub CargarComprobanteRecibos(ByRef Dt As DataTable, ByRef Lista As List(Of oComprobantes))
        If Dt.Rows.Count > 0 Then
            For Each mRow As DataRow In Dt.Rows
                Dim cmp As New oComprobantes
                If mRow("comprobante") IsNot DBNull.Value Then
                    cmp.comprobante = CStr(mRow("comprobante"))
                Else
                    cmp.comprobante = ""
                End If
                If mRow("tipo") IsNot DBNull.Value Then
                    cmp.tipo = CStr(mRow("tipo"))
                Else
                    cmp.tipo = ""
                End If
                If mRow("fecha") IsNot DBNull.Value Then
                    cmp.fecha = DateTime.Parse(mRow("fecha").ToString)
                Else
                    cmp.fecha = CDate("1900-01-01 00:00:00")
                End If
                If mRow("entidad") IsNot DBNull.Value Then
                    cmp.entidad = CStr(mRow("entidad"))
                Else
                    cmp.entidad = ""
                End If
                If mRow("total") IsNot DBNull.Value Then
                    cmp.total = CDec(mRow("total"))
                Else
                    cmp.total = 0
                End If
                If mRow("recaudado") IsNot DBNull.Value Then
                    cmp.recaudado = CDec(mRow("recaudado"))
                Else
                    cmp.recaudado = 0
                End If
                If mRow("tipo_factura") IsNot DBNull.Value Then
                    cmp.tipo_factura = CStr(mRow("tipo_factura"))
                Else
                    cmp.tipo_factura = ""
                End If
                If mRow("pto_vta_id") IsNot DBNull.Value Then
                    cmp.pto_vta_id = CInt(mRow("pto_vta_id"))
                Else
                    cmp.pto_vta_id = 0
                End If
                If mRow.Table.Columns.Contains("anulado") Then
                    If mRow("anulado") IsNot DBNull.Value Then
                        cmp.anulado = CInt(mRow("anulado"))
                    Else
                        cmp.anulado = 0
                    End If
                End If
                ' Changes the 'R' set by the receipt query into "RECIBOS".
                cmp.tipo = ModificarTipo(cmp.tipo)

                Lista.Add(cmp)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Maps transfer-note rows. There are no payment, discount or invoice id columns, so recaudado,
    ''' descuento and factura_id stay 0. tipo already holds a full label, so ModificarTipo is not
    ''' applied.
    ''' </summary>
    Private Sub CargarComprobanteRemitos(ByRef Dt As DataTable, ByRef Lista As List(Of oComprobantes))
        If Dt.Rows.Count > 0 Then
            For Each mRow As DataRow In Dt.Rows
                Dim cmp As New oComprobantes
                If mRow("comprobante") IsNot DBNull.Value Then
                    cmp.comprobante = CStr(mRow("comprobante"))
                Else
                    cmp.comprobante = ""
                End If
                If mRow("tipo") IsNot DBNull.Value Then
                    cmp.tipo = CStr(mRow("tipo"))
                Else
                    cmp.tipo = ""
                End If
                If mRow("fecha") IsNot DBNull.Value Then
                    cmp.fecha = DateTime.Parse(mRow("fecha").ToString)
                Else
                    cmp.fecha = CDate("1900-01-01 00:00:00")
                End If
                If mRow("entidad") IsNot DBNull.Value Then
                    cmp.entidad = CStr(mRow("entidad"))
                Else
                    cmp.entidad = ""
                End If
                If mRow("total") IsNot DBNull.Value Then
                    cmp.total = CDec(mRow("total"))
                Else
                    cmp.total = 0
                End If
                If mRow("cantProd") IsNot DBNull.Value Then
                    cmp.cantProd = CInt(mRow("cantProd"))
                Else
                    cmp.cantProd = 0
                End If
                If mRow("tipo_factura") IsNot DBNull.Value Then
                    cmp.tipo_factura = CStr(mRow("tipo_factura"))
                Else
                    cmp.tipo_factura = ""
                End If
                If mRow.Table.Columns.Contains("anulado") Then
                    If mRow("anulado") IsNot DBNull.Value Then
                        cmp.anulado = CInt(mRow("anulado"))
                    Else
                        cmp.anulado = 0
                    End If
                End If
                Lista.Add(cmp)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Only "R" is relabelled, and Option Compare Text makes "r" match too. Every other value is
    ''' returned as given.
    ''' </summary>
    Private Function ModificarTipo(tipo As String) As String
        Select Case tipo
            Case "R"
                Return "RECIBOS"
            Case Else
                Return tipo
        End Select
    End Function
End Class

Public Class oFacturaLinea
    Inherits factura_linea

    ''' <summary>
    ''' Sale lines from invoices of the company's branches whose product brand contains Marca. An
    ''' empty Marca becomes '%%', which matches any non-null brand. The dates are passed with their
    ''' time parts, unlike the oComprobantes queries. The connection comes from the caller, not the
    ''' session.
    ''' </summary>
    Public Shared Function FillListByFechaMarca(ByVal Fecha1 As Date, ByVal Fecha2 As Date, ByVal Marca As String, ByRef conexion As MySqlConnection) As List(Of factura_linea)
        Using Comm As New MySqlCommand
            Dim lst As New List(Of factura_linea)
            ' The branch list is spliced into the SQL text from the session, not passed as a
            ' parameter. GROUP BY fl.id keeps one row per line even if the joins repeat it.
            Comm.CommandText = "SELECT " & factura_linea.CAMPOS & " FROM factura_linea fl 
 JOIN factura fac ON fac.id = fl.factura_id 
 JOIN producto_stk ps ON ps.id = fl.producto_stk_id 
 JOIN producto p ON p.id = ps.producto_id 
 WHERE fac.fecha BETWEEN ?fecha1 AND ?fecha2 AND tipo_factura='VENTA' AND marca LIKE ?marca AND fac.sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ")
 GROUP BY fl.id"
            With Comm.Parameters
                .AddWithValue("?fecha1", Fecha1)
                .AddWithValue("?fecha2", Fecha2)
                .AddWithValue("?marca", "%" & Marca & "%")
            End With
            Comm.Connection = conexion
            Dim Sda As New MySqlDataAdapter(Comm)
            Dim Dt As New DataTable
            Sda.Fill(Dt)
            CargarLista(Dt, lst)
            Return lst
        End Using
    End Function

End Class
