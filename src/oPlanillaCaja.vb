' Builds cash-sheet rows for the session's branch from general-ledger entries (libro_diario).
' oPlanillaCaja extends the ledger entry with a date, an opening balance (SaldoAnte), a parent
' account id and a document label read from the entry's Proceso. FillList loads the period's
' entries grouped by process and account, then calls saldosFormasPago for each account's balance
' before the period. It attaches each balance to the first row of its account and appends the
' balances of accounts with no movement at the end. getSaldoPlanillaAt returns one combined
' balance, and every query runs on a connection the caller supplies.
Imports modEntities
Imports modFunciones
Imports MySql.Data.MySqlClient

Public Class oPlanillaCaja
    Inherits libro_diario
    Property Fecha As DateTime
    Property Operacion As String
    Property SaldoAnte As Decimal
    ''' <summary>
    ''' The getter creates the list on first read, and again after Nothing is assigned, so it never
    ''' returns Nothing.
    ''' </summary>
    Property lstSaldoAnte As List(Of oPlanillaCaja)
        Get
            If _lstSaldoAnte Is Nothing Then
                _lstSaldoAnte = New List(Of oPlanillaCaja)
            End If
            Return _lstSaldoAnte
        End Get
        Set(value As List(Of oPlanillaCaja))
            _lstSaldoAnte = value
        End Set
    End Property
    ReadOnly Property Ingresos As Decimal
        Get
            ' Net movement of the row: debe 150 and haber 40 give 110, and a row where haber is
            ' larger gives a negative value.
            Return debe - haber
        End Get
    End Property

    ReadOnly Property comprobante As String
        Get
            ' The checks run in a fixed order and the first match wins: invoice, receipt, expense,
            ' sent transfer, received transfer. Only the first item of the matching list is
            ' labelled, and a process with none of them yields an empty string.
            If Proceso.lstFactura.Count > 0 Then
                Return "Fc " & Proceso.lstFactura.First.tipo & "-" & Proceso.lstFactura.First.nro_factura
            ElseIf Proceso.Recibo.id > 0 Then
                Return "Re " & Proceso.Recibo.nro_recibo
            ElseIf Proceso.lstGasto.Count > 0 Then
                Return "G " & Proceso.lstGasto.First.comprobante
            ElseIf Proceso.lstTransferenciaCaja.Count > 0 Then
                ' The transfer number goes through CerosAIzq with width 6 and fill "0", after the
                ' origin and destination branch numbers.
                Return "Tr " & Proceso.lstTransferenciaCaja.First.SucursalOrigen.nro & " -> " & Proceso.lstTransferenciaCaja.First.SucursalDestino.nro & " " & FuncUtiles.CerosAIzq(Proceso.lstTransferenciaCaja.First.nro_transferencia, 6, "0", True)
            ElseIf Proceso.lstTransferenciaCajaRecibido.Count > 0 Then
                Return "Tr " & Proceso.lstTransferenciaCajaRecibido.First.SucursalOrigen.nro & " -> " & Proceso.lstTransferenciaCajaRecibido.First.SucursalDestino.nro & " " & FuncUtiles.CerosAIzq(Proceso.lstTransferenciaCajaRecibido.First.nro_transferencia, 6, "0", True)
            Else
                Return ""
            End If
        End Get
    End Property
    Private _lstSaldoAnte As List(Of oPlanillaCaja)

    Property madre_id As Integer

    ''' <summary>
    ''' Sums debe minus haber for accounts whose parent is in the fixed list, on processes of the
    ''' session branch, dated before the requested day.
    ''' </summary>
    Shared Function getSaldoPlanillaAt(fdesde As DateTime, ByRef _Conexion As MySqlConnection) As Decimal
        Using command As New MySqlCommand
            command.CommandText = "SELECT sum(debe)-sum(haber) as saldo FROM libro_diario l
 JOIN proceso p ON p.id=l.proceso_id
 JOIN cuenta c ON l.cuenta_id = c.id
 WHERE c.madre_id IN(11110000,11120000,11210000,11410000,11410500)
 AND fechahora < ?fdesde AND p.sucursal_id = ?sucursal_id
"
            With command
                ' Only the date part is passed, so entries from the whole day fdesde and later are
                ' excluded whatever its time.
                .Parameters.AddWithValue("?fdesde", fdesde.Date)
                .Parameters.AddWithValue("?sucursal_id", ClsVariablesSesion.Instancia.Sucursal.id)
                .Connection = _Conexion
                Dim _saldo = .ExecuteScalar
                ' SUM over no matching rows comes back as NULL (DBNull), which is returned as 0.
                If _saldo IsNot DBNull.Value Then
                    Return _saldo
                Else
                    Return 0
                End If
            End With
        End Using
    End Function

    ''' <summary>
    ''' Returns one row per account with its balance before Fecha, keeping only accounts tied to a
    ''' non 'CTA CTE' payment method either directly or through their parent account. The branch
    ''' filter is on the ledger entry's own sucursal_id.
    ''' </summary>
    Shared Function saldosFormasPago(SucursalID As Integer, Fecha As DateTime, ByRef _Conexion As MySqlConnection) As List(Of oPlanillaCaja)
        Using command As New MySqlCommand()
            command.CommandText = "SELECT l.cuenta_id,madre_id, sum(debe)-sum(haber) as saldo FROM libro_diario l
 JOIN cuenta c ON c.id=l.cuenta_id
 JOIN forma_pago fp ON (fp.cuenta_id=l.cuenta_id or c.madre_id=fp.cuenta_id) AND fp.tipo<>'CTA CTE'
 JOIN proceso p ON p.id=l.proceso_id
 WHERE l.sucursal_id=?sucursal_id AND fechahora < ?fecha
 GROUP BY l.cuenta_id
"
            With command
                .Parameters.AddWithValue("?fecha", FuncUtiles.FechaHoraDesdeInicio(Fecha))
                .Parameters.AddWithValue("?sucursal_id", SucursalID)
                .Connection = _Conexion
                Dim SQLadapter As New MySqlDataAdapter(command)
                Dim dts As DataTable = New DataTable
                SQLadapter.Fill(dts)
                Dim result As List(Of oPlanillaCaja) = New List(Of oPlanillaCaja)
                ' When nothing matches, an empty list is returned rather than Nothing.
                If dts.Rows.Count > 0 Then
                    For Each row As DataRow In dts.Rows
                        Dim saldoCuenta As New oPlanillaCaja
                        saldoCuenta.cuenta_id = row("cuenta_id")
                        saldoCuenta.SaldoAnte = row("saldo")
                        saldoCuenta.madre_id = row("madre_id")
                        result.Add(saldoCuenta)
                    Next
                End If
                Return result
            End With
        End Using
    End Function

    Shared Function FillList(fdesde As DateTime, fhasta As DateTime, ByRef _Conexion As MySqlConnection) As List(Of oPlanillaCaja)
        Dim dts As New DataTable
        Using command As New MySqlCommand()
            ' Rows are summed per process and account and ordered by payment-method order, then
            ' time. An entry is kept when its currency is the account's currency, or when that
            ' currency's base currency is the account's currency.
            command.CommandText = "SELECT fechahora,l.entidad_id,l.cuenta_id,l.proceso_id,vencimiento,sum(debe) as debe,sum(haber) as haber,madre_id FROM libro_diario l
 JOIN cuenta c ON l.cuenta_id = c.id
 JOIN moneda m ON m.id=l.moneda_id 
 JOIN proceso p ON p.id=l.proceso_id
 JOIN forma_pago fp ON (fp.cuenta_id=l.cuenta_id or c.madre_id=fp.cuenta_id) AND fp.tipo<>'CTA CTE'
 WHERE (l.moneda_id=c.moneda_id OR m.moneda_base_id=c.moneda_id) AND fechahora BETWEEN ?fdesde AND ?fhasta AND l.sucursal_id = ?sucursal_id
 GROUP BY l.proceso_id,l.cuenta_id
 ORDER BY fp.orden, fechahora
"
            With command
                .Parameters.AddWithValue("?fdesde", FuncUtiles.FechaHoraDesdeInicio(fdesde.Date))
                .Parameters.AddWithValue("?fhasta", FuncUtiles.FechaHoraHastaFin(fhasta.Date))
                .Parameters.AddWithValue("?sucursal_id", ClsVariablesSesion.Instancia.Sucursal.id)
                .Connection = _Conexion
                Dim SQLadapter As New MySqlDataAdapter(command)
                SQLadapter.Fill(dts)
            End With
        End Using
        Dim saldos As New List(Of oPlanillaCaja)
        ' The balances are taken before the start day, so they act as the opening balance for the
        ' listed period.
        saldos = saldosFormasPago(ClsVariablesSesion.Instancia.Sucursal.id, fdesde.Date, _Conexion)
        Dim result As List(Of oPlanillaCaja) = New List(Of oPlanillaCaja)
        If dts.Rows.Count > 0 Then
            For Each row As DataRow In dts.Rows
                Dim lineaPlanilla As New oPlanillaCaja
                lineaPlanilla.vencimiento = Date.Parse(row("vencimiento").ToString())
                lineaPlanilla.Fecha = Date.Parse(row("fechahora").ToString())
                lineaPlanilla.entidad_id = row("entidad_id")
                lineaPlanilla.cuenta_id = row("cuenta_id")
                lineaPlanilla.debe = row("debe")
                lineaPlanilla.haber = row("haber")
                lineaPlanilla.madre_id = row("madre_id")
                ' A NULL proceso_id leaves the property at its default value.
                If row("proceso_id") IsNot DBNull.Value Then
                    lineaPlanilla.proceso_id = row("proceso_id")
                End If
                If saldos.Count > 0 Then
                    ' Example: saldos holds accounts 5 and 7. The first row of account 5 takes its
                    ' balance and that item is removed, so later rows of account 5 keep SaldoAnte
                    ' 0.
                    Dim query = saldos.Where(Function(tmp As oPlanillaCaja) tmp.cuenta_id = lineaPlanilla.cuenta_id)
                    If query.Count > 0 Then
                        lineaPlanilla.SaldoAnte = query.First().SaldoAnte
                        saldos.Remove(query.First)
                    End If
                End If
                result.Add(lineaPlanilla)
            Next
        End If
        ' Leftover balances, such as account 7 above with no movement in the period, are appended
        ' after all movement rows. Only cuenta_id, madre_id and SaldoAnte are set on them.
        If saldos.Count > 0 Then
            result.AddRange(saldos)
        End If
        Return result
    End Function
End Class
