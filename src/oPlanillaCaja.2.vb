' Builds the rows of a cash sheet for the session's branch from journal entries. FillList reads
' the range's journal lines, grouped by process and account and limited to accounts linked to
' payment methods other than 'CTA CTE'. It then takes each account's balance before the start date
' from saldosFormasPago. Accounts that have a prior balance but no movement in the range are added
' at the end. getSaldoPlanillaAt gives a single opening total over a fixed set of parent accounts.
' Every query runs on the connection the caller passes in.
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports Telerik.Reporting.ObjectDataSource
Imports MySql.Data.MySqlClient
Imports modEntities
Imports modFunciones

Public Class oPlanillaCaja
    Inherits libro_diario

    Private _lstSaldoAnte As List(Of oPlanillaCaja)

    Public Property Fecha As Date
    Public Property Operacion As String
    Public Property SaldoAnte As Decimal
    ''' <summary>
    ''' The getter never returns Nothing, because it replaces a Nothing field with a new empty list,
    ''' even when Nothing was assigned through the setter.
    ''' </summary>
    Public Property lstSaldoAnte As List(Of oPlanillaCaja)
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
    ''' <summary>
    ''' Net movement of the row: debe 500 and haber 200 give 300, and a negative value means more
    ''' went out than came in.
    ''' </summary>
    Public ReadOnly Property Ingresos As Decimal
        Get
            Return debe - haber
        End Get
    End Property
    ''' <summary>
    ''' Takes the first document found, checked in this order: invoice, receipt with an id above
    ''' zero, expense, sent transfer, received transfer. If none is found it returns an empty
    ''' string.
    ''' </summary>
    Public ReadOnly Property comprobante As String
        Get
            If Proceso.lstFactura.Count > 0 Then
                Return "Fc " & Proceso.lstFactura.First.tipo & "-" & Proceso.lstFactura.First.nro_factura
            ElseIf Proceso.Recibo.id > 0 Then
                Return "Re " & Proceso.Recibo.nro_recibo
            ElseIf Proceso.lstGasto.Count > 0 Then
                Return "G " & Proceso.lstGasto.First.comprobante
            ElseIf Proceso.lstTransferenciaCaja.Count > 0 Then
                Return "Tr " & Proceso.lstTransferenciaCaja.First.SucursalOrigen.nro & " -> " & Proceso.lstTransferenciaCaja.First.SucursalDestino.nro & " " & CerosAIzq(Proceso.lstTransferenciaCaja.First.nro_transferencia, 6, "0", True)
            ElseIf Proceso.lstTransferenciaCajaRecibido.Count > 0 Then
                Return "Tr " & Proceso.lstTransferenciaCajaRecibido.First.SucursalOrigen.nro & " -> " & Proceso.lstTransferenciaCajaRecibido.First.SucursalDestino.nro & " " & CerosAIzq(Proceso.lstTransferenciaCajaRecibido.First.nro_transferencia, 6, "0", True)
            Else
                Return ""
            End If
        End Get
    End Property
    Public Property madre_id As Integer
    ''' <summary>
    ''' Sums debe minus haber strictly before midnight of fdesde. Lines are filtered by the branch
    ''' of the process, not the branch stored on the journal line, and the branch comes from the
    ''' session, not from a parameter.
    ''' </summary>
    Public Shared Function getSaldoPlanillaAt(fdesde As Date, ByRef _Conexion As MySqlConnection) As Decimal
        Using cmd = New MySqlCommand()
            cmd.CommandText = "SELECT sum(debe)-sum(haber) as saldo FROM libro_diario l
 JOIN proceso p ON p.id=l.proceso_id
 JOIN cuenta c ON l.cuenta_id = c.id
 WHERE c.madre_id IN(11110000,11120000,11210000,11410000,11410500)
 AND fechahora < ?fdesde AND p.sucursal_id = ?sucursal_id
"
            With cmd.Parameters
                .AddWithValue("?fdesde", fdesde.Date)
                .AddWithValue("?sucursal_id", ClsVariablesSesion.Instancia.Sucursal.id)
            End With
            cmd.Connection = _Conexion
            Dim saldo = cmd.ExecuteScalar
            ' SUM over no matching rows gives NULL, so an empty history returns 0 instead of
            ' failing the conversion.
            If saldo IsNot DBNull.Value Then
                Return saldo
            Else
                Return 0
            End If
        End Using
    End Function
    ''' <summary>
    ''' Gives one balance per account before the start of Fecha for the given branch. An account
    ''' qualifies when it, or its parent account, is the account of a payment method.
    ''' </summary>
    Public Shared Function saldosFormasPago(SucursalID As Integer, Fecha As Date, ByRef _Conexion As MySqlConnection) As List(Of oPlanillaCaja)
        Using cmd = New MySqlCommand()
            cmd.CommandText = "SELECT l.cuenta_id,madre_id, sum(debe)-sum(haber) as saldo FROM libro_diario l
 JOIN cuenta c ON c.id=l.cuenta_id
 JOIN forma_pago fp ON (fp.cuenta_id=l.cuenta_id or c.madre_id=fp.cuenta_id) AND fp.tipo<>'CTA CTE'
 JOIN proceso p ON p.id=l.proceso_id
 WHERE l.sucursal_id=?sucursal_id AND fechahora < ?fecha
 GROUP BY l.cuenta_id
"
            With cmd.Parameters
                .AddWithValue("?fecha", FechaHoraDesdeInicio(Fecha))
                .AddWithValue("?sucursal_id", SucursalID)
            End With
            cmd.Connection = _Conexion
            Dim da = New MySqlDataAdapter(cmd)
            Dim dt = New DataTable()
            da.Fill(dt)
            Dim ls = New List(Of oPlanillaCaja)
            ' When no rows come back, the result is an empty list, never Nothing.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim o = New oPlanillaCaja()
                    o.cuenta_id = dr("cuenta_id")
                    o.SaldoAnte = dr("saldo")
                    o.madre_id = dr("madre_id")
                    ls.Add(o)
                Next
            End If
            Return ls
        End Using
    End Function
    Public Shared Function FillList(fdesde As Date, fhasta As Date, ByRef _Conexion As MySqlConnection) As List(Of oPlanillaCaja)
        Dim dt = New DataTable()
        Using cmd = New MySqlCommand()
            cmd.CommandText = "SELECT fechahora,l.entidad_id,l.cuenta_id,l.proceso_id,vencimiento,sum(debe) as debe,sum(haber) as haber,madre_id FROM libro_diario l
 JOIN cuenta c ON l.cuenta_id = c.id
 JOIN moneda m ON m.id=l.moneda_id 
 JOIN proceso p ON p.id=l.proceso_id
 JOIN forma_pago fp ON (fp.cuenta_id=l.cuenta_id or c.madre_id=fp.cuenta_id) AND fp.tipo<>'CTA CTE'
 WHERE (l.moneda_id=c.moneda_id OR m.moneda_base_id=c.moneda_id) AND fechahora BETWEEN ?fdesde AND ?fhasta AND l.sucursal_id = ?sucursal_id
 GROUP BY l.proceso_id,l.cuenta_id
 ORDER BY fp.orden, fechahora
"
            With cmd.Parameters
                .AddWithValue("?fdesde", FechaHoraDesdeInicio(fdesde.Date))
                .AddWithValue("?fhasta", FechaHoraHastaFin(fhasta.Date))
                .AddWithValue("?sucursal_id", ClsVariablesSesion.Instancia.Sucursal.id)
            End With
            cmd.Connection = _Conexion
            Dim da = New MySqlDataAdapter(cmd)
            da.Fill(dt)

        End Using
        Dim lsSaldosAll = New List(Of oPlanillaCaja)
        ' Fetched after the range query, using the same start date, so that each account's opening
        ' balance can be attached to the range rows.
        lsSaldosAll = saldosFormasPago(ClsVariablesSesion.Instancia.Sucursal.id, fdesde.Date, _Conexion)
        Dim ls = New List(Of oPlanillaCaja)
        If dt.Rows.Count > 0 Then
            For Each dr As DataRow In dt.Rows
                Dim newL = New oPlanillaCaja()
                newL.vencimiento = DateTime.Parse(dr("vencimiento").ToString())
                newL.Fecha = DateTime.Parse(dr("fechahora").ToString())
                newL.entidad_id = dr("entidad_id")
                newL.cuenta_id = dr("cuenta_id")
                newL.debe = dr("debe")
                newL.haber = dr("haber")
                newL.madre_id = dr("madre_id")
                If dr("proceso_id") IsNot DBNull.Value Then
                    newL.proceso_id = dr("proceso_id")
                End If
                If lsSaldosAll.Count > 0 Then
                    ' Only the first row of an account gets its prior balance, because the match
                    ' is then removed. For example, account 5 with a prior balance of 1000 and two
                    ' processes in the range gets 1000 on the first row and 0 on the second.
                    Dim saldos = lsSaldosAll.Where(Function(tmp) tmp.cuenta_id = newL.cuenta_id)
                    If saldos.Count > 0 Then
                        newL.SaldoAnte = saldos.First.SaldoAnte
                        lsSaldosAll.Remove(saldos.First)
                    End If
                End If
                ls.Add(newL)
            Next
        End If
        ' Leftover balances belong to accounts with no movement in the range. They carry only
        ' cuenta_id, madre_id and SaldoAnte, and they follow the ordered rows.
        If lsSaldosAll.Count > 0 Then
            ls.AddRange(lsSaldosAll)
        End If
        Return ls
    End Function
End Class
