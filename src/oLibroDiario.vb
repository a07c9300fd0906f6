' Extends the journal line type libro_diario with report-only values, and adds shared query
' methods that read libro_diario rows from MySQL and turn each result row into an oLibroDiario.
' Nearly every query method follows the same path: it builds SQL from the base CAMPOS column list,
' which is often rewritten into SUM aggregates, adds filters, binds parameters, fills a DataTable,
' and passes each row through CargarFila before setting the extra columns it selected. Several
' reports also call getSaldosCuentasEntidades, getFuturosCuentasEntidades or saldosFormasPago to
' get opening or later balances, and merge them into the movement list by cuenta_id and
' entidad_id. Most methods take their connection, company branch list and current branch from the
' ClsVariablesSesion singleton, so that session must be set up before any call. Under Option
' Compare Text, every = and <> between strings ignores case, so "factura" and "FACTURA" take the
' same branch.
Option Compare Text

Imports modEntities
Imports modFunciones
Imports MySql.Data.MySqlClient


''' <summary>
''' Adds fields that exist only in memory to the inherited journal line: report dates, opening
''' balances, tax splits, card coupon and lot numbers, and labels derived from the linked process
''' and its documents.
''' </summary>
Public Class oLibroDiario
    Inherits libro_diario

#Region "Atributos"
    ''' <summary>
    ''' Filled from whichever column a query aliases as fechahora or fecha. Most queries take it
    ''' from the proceso or factura join. FillMayor and FillRetLibroVenta take it from
    ''' l.vencimiento, so its meaning depends on the method that filled it.
    ''' </summary>
    Private _Fecha As Date
    Private _operacion As String
    Private _madre_id As Integer
    ''' <summary>
    ''' Balance carried in from before a cut-off date, as debe minus haber. The balance queries fill
    ''' it, and the merge loops copy it onto the first matching movement row, so plain movement rows
    ''' keep zero.
    ''' </summary>
    Private _saldoante As Decimal
    ''' <summary>
    ''' total, iva and suntuario are filled only by the purchase and sales book queries. total comes
    ''' from the payment accounts, and iva and suntuario come from the tax accounts, each summed per
    ''' process or per fiscal lot.
    ''' </summary>
    Private _total As Decimal
    Private _neto As Decimal
    Private _iva As Decimal
    Private _suntuario As Decimal
    Private _v_observacion As String
    ''' <summary>
    ''' Set by getCtaCteXconcepto, where each row carries the summed amounts of one process
    ''' category.
    ''' </summary>
    Private _proceso_cat_id As Integer
#End Region
#Region "Propiedades"
    Private _lstSaldoAnte As List(Of oLibroDiario)
    ''' <summary>
    ''' Comma-joined ids of the distinct processes behind one grouped row in
    ''' FillDeudoresGroupVencimiento. An empty string means the group reported none.
    ''' </summary>
    Private _procesoIDS As String
    Private _librodiarioIDS As String
    Private _usuario_id As Integer
    Public Property librodiarioIDS As String
        Get
            Return _librodiarioIDS
        End Get
        Set(value As String)
            _librodiarioIDS = value
        End Set
    End Property
    Public Property procesoIDS As String
        Get
            Return _procesoIDS
        End Get
        Set(value As String)
            _procesoIDS = value
        End Set
    End Property
    Public Property proceso_cat_id As Integer
        Get
            Return _proceso_cat_id
        End Get
        Set(value As Integer)
            _proceso_cat_id = value
        End Set
    End Property
    Public Property Fecha As Date
        Get
            Return _Fecha
        End Get
        Set(value As Date)
            _Fecha = value
        End Set
    End Property
    Public Property Operacion As String
        Get
            Return _operacion
        End Get
        Set(value As String)
            _operacion = value
        End Set
    End Property
    Public Property SaldoAnte As Decimal
        Get
            Return _saldoante
        End Get
        Set(value As Decimal)
            _saldoante = value
        End Set
    End Property
    Public Property total As Decimal
        Get
            Return _total
        End Get
        Set(value As Decimal)
            _total = value
        End Set
    End Property
    Public Property neto As Decimal
        Get
            Return _neto
        End Get
        Set(value As Decimal)
            _neto = value
        End Set
    End Property
    Public Property iva As Decimal
        Get
            Return _iva
        End Get
        Set(value As Decimal)
            _iva = value
        End Set
    End Property
    Public Property suntuario As Decimal
        Get
            Return _suntuario
        End Get
        Set(value As Decimal)
            _suntuario = value
        End Set
    End Property
    ''' <summary>
    ''' The getter creates an empty list on the first read, so callers can Add without a null check.
    ''' Assigning Nothing makes the next read create a fresh empty list.
    ''' </summary>
    Public Property lstSaldoAnte As List(Of oLibroDiario)
        Get
            If _lstSaldoAnte Is Nothing Then
                _lstSaldoAnte = New List(Of oLibroDiario)
            End If
            Return _lstSaldoAnte
        End Get
        Set(value As List(Of oLibroDiario))
            _lstSaldoAnte = value
        End Set
    End Property
    Public Property usuario_id As Integer
        Get
            Return _usuario_id
        End Get
        Set(value As Integer)
            _usuario_id = value
        End Set
    End Property
    ''' <summary>
    ''' Debit minus credit of this line. For example, debe 150 and haber 40 give 110. TotalIngreso
    ''' returns the same figure with the opposite sign.
    ''' </summary>
    Public ReadOnly Property Ingresos As Decimal
        Get
            Return debe - haber
        End Get
    End Property
    Public ReadOnly Property TotalIngreso As Decimal
        Get
            Return haber - debe
        End Get
    End Property
    ''' <summary>
    ''' Only a strictly positive debit excess counts as INGRESOS. A line with debe equal to haber
    ''' gives Ingresos = 0 and is labelled EGRESOS.
    ''' </summary>
    Public ReadOnly Property tipo As String
        Get
            If Ingresos > 0 Then
                Return "INGRESOS"
            Else
                Return "EGRESOS"
            End If
        End Get
    End Property
    ''' <summary>
    ''' The stored voucher text wins when it is not empty. Under VB string comparison, Nothing
    ''' equals "", so a missing value also falls through. The remaining checks run in this order:
    ''' first factura, recibo with id &gt; 0, first gasto, sent transfer, received transfer, the
    ''' parent process's first gasto, and finally the process's own comprobante.
    ''' </summary>
    Public ReadOnly Property comprobante As String
        Get
            If MyBase.comprobante <> "" Then
                Return MyBase.comprobante
            ElseIf Me.Proceso.lstFactura.Count > 0 Then
                Dim fac As factura = Me.Proceso.lstFactura.First
                ' Joins three factura values with single spaces: the type abbreviation, the tipo
                ' and the invoice number. For example, the values X, A and 123 give "X A 123".
                Return fac.vAbreviacionTipoFac & " " & fac.tipo & " " & fac.nro_factura
            ElseIf Me.Proceso.Recibo.id > 0 Then
                Return "Re " & Me.Proceso.Recibo.nro_recibo
            ElseIf Me.Proceso.lstGasto.Count > 0 Then
                Dim g = Me.Proceso.lstGasto.First
                Return "G " & g.tipo & " " & g.comprobante
            ElseIf Me.Proceso.lstTransferenciaCaja.Count > 0 Then
                Dim tr = Me.Proceso.lstTransferenciaCaja.First
                ' Sent and received transfers produce the same text: "Tr", the origin and
                ' destination branch numbers around "->", then the transfer number passed through
                ' CerosAIzq with width 6 and fill "0".
                Return "Tr " & tr.SucursalOrigen.nro & " -> " & tr.SucursalDestino.nro & " " & CerosAIzq(CStr(tr.nro_transferencia), 6, "0", True)
            ElseIf Me.Proceso.lstTransferenciaCajaRecibido.Count > 0 Then
                Dim tr = Me.Proceso.lstTransferenciaCajaRecibido.First
                Return "Tr " & tr.SucursalOrigen.nro & " -> " & tr.SucursalDestino.nro & " " & CerosAIzq(CStr(tr.nro_transferencia), 6, "0", True)
            ElseIf Me.Proceso.Proceso.id > 0 Then
                If Me.Proceso.Proceso.lstGasto.Count > 0 Then
                    Dim g = Me.Proceso.Proceso.lstGasto.First
                    Return "G " & g.tipo & " " & g.comprobante
                End If
                Return Me.Proceso.comprobante
            Else
                Return Me.Proceso.comprobante
            End If
        End Get
    End Property
    ''' <summary>
    ''' Checks the linked documents in a different order from comprobante: recibo comes first, then
    ''' gasto, then factura. A process with both a recibo and a factura therefore shows the invoice
    ''' in comprobante and the receipt observations here.
    ''' </summary>
    Public ReadOnly Property vDetalle As String
        Get
            If Me.Proceso.Recibo.id > 0 Then
                Return Me.Proceso.Recibo.observaciones
            ElseIf Me.Proceso.lstGasto.Count > 0 Then
                Return Me.Proceso.lstGasto.First.descripcion
            ElseIf Me.Proceso.lstFactura.Count > 0 Then
                ' An invoice with an empty observation shows its tipo_factura text instead.
                If Me.Proceso.lstFactura.First.observacion.Length > 0 Then
                    Return Me.Proceso.lstFactura.First.observacion
                Else
                    Return Me.Proceso.lstFactura.First.tipo_factura
                End If
            ElseIf Me.Proceso.lstTransferenciaCaja.Count > 0 Then
                Dim tr = Me.Proceso.lstTransferenciaCaja.First
                Return tr.SucursalOrigen.nro & " -> " & tr.SucursalDestino.nro & " " & CerosAIzq(CStr(tr.nro_transferencia), 6, "0", True)
            ElseIf Me.Proceso.lstTransferenciaCajaRecibido.Count > 0 Then
                Dim tr = Me.Proceso.lstTransferenciaCajaRecibido.First
                Return tr.SucursalOrigen.nro & " -> " & tr.SucursalDestino.nro & " " & CerosAIzq(CStr(tr.nro_transferencia), 6, "0", True)
            ElseIf Me.Proceso.Proceso.id > 0 Then
                If Me.Proceso.Proceso.lstGasto.Count > 0 Then
                    Return Me.Proceso.Proceso.lstGasto.First.descripcion
                Else
                    Return vObservacionOProcesoCat()
                End If
            Else
                Return vObservacionOProcesoCat()
            End If
        End Get
    End Property

    ''' <summary>
    ''' If() turns a Nothing observation into "" before Trim, so both missing and whitespace-only
    ''' notes fall back to the process category description.
    ''' </summary>
    Private Function vObservacionOProcesoCat() As String
        Dim t = If(Me.Proceso.observacion, "").Trim
        If t.Length > 0 Then
            Return t
        Else
            Return Me.Proceso.Proceso_cat.descripcion
        End If

    End Function
    Public Property madre_id As Integer
        Get
            Return _madre_id
        End Get
        Set(value As Integer)
            _madre_id = value
        End Set
    End Property
    ''' <summary>The description of the parent account (madre_id).</summary>
    Public ReadOnly Property vCuentaMadre As String
        Get
            ' When PorId finds no cuenta for madre_id, a new cuenta is used in its place, so the
            ' property returns that object's descripcion instead of failing on Nothing.
            Return If(PorId(Of cuenta)(ClsVariablesSesion.Instancia.getConn, "cuenta", madre_id), New cuenta).descripcion
        End Get
    End Property
    ''' <summary>
    ''' Filled only by FillLibroVenta when tipoVenta is not FACTURA, using the fiscal lot's numero
    ''' and nro_lote.
    ''' </summary>
    Public Property v_ivaComprob As String 'p/el libro de ventas x Factura
    Public Property v_ivaNombre As String
    Public Property v_observacion As String
        Get
            Return _v_observacion
        End Get
        Set(value As String)
            _v_observacion = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Copies the known columns of a result row into o. A DBNull value leaves the target property
    ''' as it was. vencimiento, entidad_id, cuenta_id, debe, haber and proceso_id are read without
    ''' checking that the column exists, so every query passed here must select them. The DataRow
    ''' indexer throws ArgumentException for a missing column, and that exception reaches the catch
    ''' below.
    ''' </summary>
    Public Shared Sub CargarFila(Fila As DataRow, o As oLibroDiario)
        ' A failure is shown in a message box and thrown on, so the caller adds no partly filled
        ' object to its list.
        Try
            If Fila("vencimiento") IsNot DBNull.Value Then
                ' Dates are turned into text and parsed back with Date.Parse, which uses the
                ' current culture for both steps. fechahora overwrites Fecha only when the row has
                ' that column.
                o.vencimiento = Date.Parse(Fila("vencimiento").ToString)
            End If
            If Fila.Table.Columns("cuota") IsNot Nothing AndAlso Fila("cuota") IsNot DBNull.Value Then
                o.cuota = CInt(Fila("cuota"))
            End If
            If Fila.Table.Columns("cuotas") IsNot Nothing AndAlso Fila("cuotas") IsNot DBNull.Value Then
                o.cuotas = CInt(Fila("cuotas"))
            End If
            If Fila.Table.Columns("fechahora") IsNot Nothing AndAlso Fila("fechahora") IsNot DBNull.Value Then
                o.Fecha = Date.Parse(Fila("fechahora").ToString)
            End If
            If Fila("entidad_id") IsNot DBNull.Value Then
                o.entidad_id = CInt(Fila("entidad_id"))
            End If
            If Fila("cuenta_id") IsNot DBNull.Value Then
                o.cuenta_id = CInt(Fila("cuenta_id"))
            End If
            If Fila("debe") IsNot DBNull.Value Then
                o.debe = CDec(Fila("debe"))
            End If
            If Fila("haber") IsNot DBNull.Value Then
                o.haber = CDec(Fila("haber"))
            End If
            If Fila.Table.Columns("madre_id") IsNot Nothing AndAlso Fila("madre_id") IsNot DBNull.Value Then
                o.madre_id = CInt(Fila("madre_id"))
            End If
            If Fila("proceso_id") IsNot DBNull.Value Then
                o.proceso_id = CInt(Fila("proceso_id"))
            End If
            If Fila.Table.Columns("id") IsNot Nothing AndAlso Fila("id") IsNot DBNull.Value Then
                o.id = CInt(Fila("id"))
            End If
            If Fila.Table.Columns("sucursal_id") IsNot Nothing AndAlso Fila("sucursal_id") IsNot DBNull.Value Then
                o.sucursal_id = CInt(Fila("sucursal_id"))
            End If
            If Fila.Table.Columns("moneda_id") IsNot Nothing AndAlso Fila("moneda_id") IsNot DBNull.Value Then
                o.moneda_id = CInt(Fila("moneda_id"))
            End If
            ' When the column is present, a DBNull value becomes an empty string rather than
            ' Nothing. When the column is absent, the inherited value is left untouched.
            If Fila.Table.Columns("group_concat_id") IsNot Nothing Then
                If Fila("group_concat_id") IsNot DBNull.Value Then
                    o._group_concat_id = CStr(Fila("group_concat_id"))
                Else
                    o._group_concat_id = ""
                End If
            End If
            If Fila.Table.Columns("adicionales") IsNot Nothing Then
                If Fila("adicionales") IsNot DBNull.Value Then
                    o.adicionales = CStr(Fila("adicionales"))
                Else
                    o.adicionales = ""
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Returns the ungrouped ledger lines of the given processes. ProcesoIDs must contain at least
    ''' one id. With none, StrId stays "", and StrId.Remove(-1) throws ArgumentOutOfRangeException
    ''' before any SQL runs. The connection is passed ByRef but is only assigned to the command.
    ''' </summary>
    Public Shared Function FillListByProcesoIds(ByRef _Conexion As MySqlConnection, ProcesoIDs As List(Of Integer), Optional conciliado As Boolean = False, Optional estaEmpresa As Boolean = True, Optional soloPesos As Boolean = True) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            Dim lista As New List(Of oLibroDiario)

            With cmd
                Dim StrId = ""
                For Each i In ProcesoIDs
                    StrId &= i & ","
                Next
                ' Drops the trailing comma. For example, ids {4, 9} build "4,9," and then become
                ' "4,9".
                StrId = StrId.Remove(StrId.Length - 1)

                ' The Integer ids are pasted into IN (...) because a single bound parameter cannot
                ' expand into a list of values.
                .CommandText = "SELECT fechahora," & libro_diario.CAMPOS & ", madre_id" &
                    " FROM libro_diario l" &
                    " JOIN proceso p ON p.id=l.proceso_id" &
                    " JOIN cuenta c ON c.id=l.cuenta_id " &
                    vbNewLine & " where l.proceso_id IN (" & StrId & ")"
                ' When conciliado is True, only reconciled lines are kept. False adds no
                ' condition, so reconciled and unreconciled lines both come back.
                If conciliado Then
                    'solo los que estan conciliados en el banco, no los del proceso__
                    If conciliado Then
                        .CommandText &= " AND conciliado"
                    Else
                        .CommandText &= " AND NOT conciliado"
                    End If
                End If
                ' estaEmpresa limits the lines to the session company's branches, and soloPesos
                ' keeps only moneda_id 1. Both default to True.
                If estaEmpresa Then
                    .CommandText &= " AND l.sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ")"
                End If
                If soloPesos Then
                    .CommandText &= " AND l.moneda_id=1"
                End If
                .Connection = _Conexion

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)

                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    lista.Add([Lib])
                Next
            End With
            Return lista
        End Using
    End Function
    ''' <summary>
    ''' Returns one "Saldo Anterior" row per entity, holding the balance of every line due before
    ''' hasta on the given accounts or their child accounts. Entities whose balance rounds to zero
    ''' at two decimals are left out.
    ''' </summary>
    Public Shared Function getSaldosCuentasEntidades(hasta As Date, StringIdsCuentas As String, Optional SucursalID As Integer = 0, Optional conciliados As Boolean? = Nothing, Optional Real As Boolean? = Nothing, Optional entidad_id As Integer = 0, Optional lstSucIds As List(Of Integer) = Nothing, Optional lstEntIds As List(Of Integer) = Nothing, Optional usuario_cliente_id? As Integer = Nothing, Optional permiso_usuario As String = "", Optional blackListComprobantes As List(Of String) = Nothing) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                Dim campos = libro_diario.CAMPOS
                ' With more than one enumerated currency, each line's amount goes through
                ' spCotizar with its moneda_id before summing. With a single currency, the raw
                ' columns are summed and no per-row function is called.
                If modEntities.ClsEnumerados.Instancia.lst_Moneda.Count > 1 Then
                    ' Replace only takes effect if libro_diario.CAMPOS spells the columns exactly
                    ' as l.debe and l.haber. Every method in this class that rewrites CAMPOS
                    ' relies on the same spelling.
                    campos = campos.Replace("l.debe", "SUM(spCotizar(l.moneda_id,l.debe)) as debe")
                    campos = campos.Replace("l.haber", "SUM(spCotizar(l.moneda_id,l.haber)) as haber")
                    .CommandText = "SELECT fechahora," & campos & ", madre_id, (SUM(spCotizar(l.moneda_id,l.debe))-SUM(spCotizar(l.moneda_id,l.haber))) as saldo FROM libro_diario l" & vbNewLine
                Else
                    campos = campos.Replace("l.debe", "SUM(debe) as debe")
                    campos = campos.Replace("l.haber", "SUM(haber) as haber")
                    .CommandText = "SELECT fechahora," & campos & ", madre_id, (SUM(l.debe)-SUM(l.haber)) as saldo FROM libro_diario l" & vbNewLine
                End If
                .CommandText &= " JOIN moneda m on m.id=l.moneda_id" & vbNewLine &
                    " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                    " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine
                ' Nothing adds no join. The value 0 adds a LEFT JOIN, so entities with no
                ' cliente_usuario_sucursal row for the session company remain. Any other value
                ' adds an inner join, which keeps only linked entities.
                If usuario_cliente_id IsNot Nothing Then
                    .CommandText &= IIf(usuario_cliente_id = 0, " LEFT", "") & " JOIN cliente_usuario_sucursal cus ON cus.cliente_id=l.entidad_id AND cus.empresa_id=?empresa_id " & vbNewLine
                    .Parameters.AddWithValue("?empresa_id", ClsVariablesSesion.Instancia.Empresa.id)
                End If
                ' StringIdsCuentas is pasted into both IN lists, so it may be a comma list of ids
                ' or the text of a subquery, as FillDeudores passes. The currency condition keeps
                ' lines in the account's own currency or in a currency whose base currency is the
                ' account's.
                .CommandText &= " WHERE l.vencimiento < ?hasta AND (c.madre_id IN (" & StringIdsCuentas & ") OR c.id IN (" & StringIdsCuentas & "))" &
                    " " & " AND (l.moneda_id=c.moneda_id OR m.moneda_base_id=c.moneda_id)" & vbNewLine

                ' The branch filter follows a precedence: a positive SucursalID wins, then a
                ' non-empty lstSucIds, and otherwise all branches of the session company are used.
                If SucursalID > 0 Then
                    .CommandText &= " AND l.sucursal_id=?sucursal_id"
                    .Parameters.AddWithValue("?sucursal_id", SucursalID)
                ElseIf lstSucIds IsNot Nothing AndAlso lstSucIds.Count <> 0 Then
                    .CommandText &= " AND l.sucursal_id IN (" & ListaToString(lstSucIds) & ")" & vbNewLine
                Else
                    .CommandText &= " AND l.sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ")"
                End If
                ' A positive entidad_id takes precedence over lstEntIds. A Nothing or empty
                ' lstEntIds adds no entity filter at all, which is why
                ' FillDeudoresGroupVencimiento skips the call when its category filter matched no
                ' entity.
                If entidad_id > 0 Then
                    .CommandText &= " AND l.entidad_id=?entidad_id"
                    .Parameters.AddWithValue("?entidad_id", entidad_id)
                ElseIf lstEntIds IsNot Nothing AndAlso lstEntIds.Any Then
                    .CommandText &= " AND l.entidad_id in (" & String.Join(",", lstEntIds) & ")"
                End If

                ' Each non-blank entry is bound as its own numbered parameter. Blank entries are
                ' skipped without using up a number. Entries are trimmed, and single quotes are
                ' removed. For example, {"A-1", " ", "B'2"} binds ?comprob0 = "A-1" and ?comprob1
                ' = "B2". If every entry is blank, no NOT IN clause is added.
                If blackListComprobantes IsNot Nothing AndAlso blackListComprobantes.Count > 0 Then
                    Dim comprobantesBlackList = ""
                    Dim nroParam = 0
                    For Each sComprob As String In blackListComprobantes
                        If Not String.IsNullOrWhiteSpace(sComprob) Then
                            If comprobantesBlackList.Length > 0 Then comprobantesBlackList &= ","
                            comprobantesBlackList &= "?comprob" & nroParam
                            .Parameters.AddWithValue("?comprob" & nroParam, sComprob.Trim.Replace("'", ""))
                            nroParam += 1
                        End If
                    Next
                    If comprobantesBlackList.Length > 0 Then
                        .CommandText &= " AND l.comprobante NOT IN (" & comprobantesBlackList & ")" & vbNewLine
                    End If
                End If

                ' conciliados and Real are three-way filters: Nothing adds no condition, and True
                ' or False must match the column.
                If conciliados IsNot Nothing Then
                    .CommandText &= " AND l.conciliado=?conciliados" & vbNewLine
                    .Parameters.AddWithValue("?conciliados", conciliados)
                End If
                If Real IsNot Nothing Then
                    .CommandText &= " AND l.reg_real=?Real " & vbNewLine
                    .Parameters.AddWithValue("?Real", Real)
                End If
                ' The role filter applies only when both usuario_cliente_id and permiso_usuario
                ' are given. A positive id keeps entities linked to that user with that role. The
                ' value 0 keeps entities with no link, or with a link holding a different role.
                If usuario_cliente_id IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(permiso_usuario) Then
                    If usuario_cliente_id > 0 Then
                        .CommandText &= " AND cus.usuario_id=?usuario_cliente_id AND sfGetAdicional(cus.adicionales, 'PERMISO_ROL')=?permiso_usuario" & vbNewLine
                        .Parameters.AddWithValue("?usuario_cliente_id", usuario_cliente_id)
                    Else
                        .CommandText &= " AND (ISNULL(cus.cliente_id) OR sfGetAdicional(cus.adicionales, 'PERMISO_ROL')<>?permiso_usuario)" & vbNewLine
                    End If
                    .Parameters.AddWithValue("?permiso_usuario", permiso_usuario)
                End If
                ' The result is grouped by entity only, so each row's cuenta_id and other plain
                ' columns come from one of the entity's lines. The HAVING clause drops balances
                ' such as 0.004, which round to 0.00, but keeps 0.02.
                .CommandText &= " GROUP BY l.entidad_id" & vbNewLine &
                    " HAVING ROUND(saldo, 2)<>0"
                ' hasta.Date drops the time. Combined with the strict "<", lines due on the
                ' cut-off day itself fall outside the opening balance.
                .Parameters.AddWithValue("?hasta", hasta.Date)
                .Connection = modEntities.ClsVariablesSesion.Instancia.getConn

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)

                Dim l As New List(Of oLibroDiario)
                If fill.Rows.Count > 0 Then
                    For Each Fila As DataRow In fill.Rows
                        Dim [Lib] = New oLibroDiario
                        CargarFila(Fila, [Lib])
                        ' CargarFila filled debe and haber with the sums, so they are reset to
                        ' zero here. That leaves the balance only in SaldoAnte and keeps the row
                        ' out of any debe or haber totals.
                        [Lib].v_observacion = "Saldo Anterior"
                        [Lib].SaldoAnte = CDec(Fila("saldo"))
                        [Lib].madre_id = CInt(Fila("madre_id"))
                        [Lib].debe = 0
                        [Lib].haber = 0
                        l.Add([Lib])
                    Next
                End If
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' Mirrors getSaldosCuentasEntidades for lines due strictly after desde. It differs in three
    ''' ways: it groups by account and entity, it has no single-entity, user or blacklist filters,
    ''' and it adds no currency-match condition. Its rows also carry the "Saldo Anterior" text, the
    ''' balance in SaldoAnte, and zero debe and haber.
    ''' </summary>
    Public Shared Function getFuturosCuentasEntidades(desde As Date, StringIdsCuentas As String, Optional SucursalID As Integer = 0, Optional conciliados As Boolean? = Nothing, Optional Real As Boolean? = Nothing, Optional lstSucIds As List(Of Integer) = Nothing, Optional lstEntIds As List(Of Integer) = Nothing) As List(Of oLibroDiario)
        'Este metodo sirve para general las cuotas que estan pagadas operaciones futuras _
        'para que se resten de los pagos pendientes (que no estan conciliados) y muestre el SALDO resultado
        Using cmd As New MySqlCommand
            With cmd
                Dim campos = libro_diario.CAMPOS
                If modEntities.ClsEnumerados.Instancia.lst_Moneda.Count > 1 Then
                    campos = campos.Replace("l.debe", "SUM(spCotizar(l.moneda_id,l.debe)) as debe")
                    campos = campos.Replace("l.haber", "SUM(spCotizar(l.moneda_id,l.haber)) as haber")
                    .CommandText = "SELECT fechahora," & campos & ", madre_id, (SUM(spCotizar(l.moneda_id,l.debe))-SUM(spCotizar(l.moneda_id,l.haber))) as saldo FROM libro_diario l" & vbNewLine
                Else
                    campos = campos.Replace("l.debe", "SUM(l.debe) as debe")
                    campos = campos.Replace("l.haber", "SUM(l.haber) as haber")
                    .CommandText = "SELECT fechahora," & campos & ", madre_id, (SUM(l.debe)-SUM(l.haber)) as saldo FROM libro_diario l" & vbNewLine
                End If
                ' A line due on the desde day itself is excluded because of the strict ">".
                ' FillDeudoresGroupVencimiento passes its own hasta here, so these rows start
                ' after the report range.
                .CommandText &= " JOIN moneda m on m.id=l.moneda_id" & vbNewLine &
                    " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                    " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine &
                    " WHERE l.vencimiento > ?desde AND (c.madre_id IN (" & StringIdsCuentas & ") OR c.id IN (" & StringIdsCuentas & "))" & vbNewLine
                If SucursalID > 0 Then
                    .CommandText &= " AND l.sucursal_id=?sucursal_id"
                    .Parameters.AddWithValue("?sucursal_id", SucursalID)
                ElseIf lstSucIds IsNot Nothing AndAlso lstSucIds.Count <> 0 Then
                    .CommandText &= " AND l.sucursal_id IN (" & ListaToString(lstSucIds) & ")" & vbNewLine
                Else
                    .CommandText &= " AND l.sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ")"
                End If
                If conciliados IsNot Nothing Then
                    .CommandText &= " AND l.conciliado=?conciliados" & vbNewLine
                    .Parameters.AddWithValue("?conciliados", conciliados)
                End If
                If Real IsNot Nothing Then
                    .CommandText &= " AND l.reg_real=?Real" & vbNewLine
                    .Parameters.AddWithValue("?Real", Real)
                End If
                If lstEntIds IsNot Nothing AndAlso lstEntIds.Any Then
                    .CommandText &= " AND l.entidad_id in (" & String.Join(",", lstEntIds) & ")"
                End If
                ' Because the grouping is by both cuenta_id and entidad_id, an entity with future
                ' lines on two accounts yields two rows, one per account.
                .CommandText &= " GROUP BY l.cuenta_id, l.entidad_id" & vbNewLine &
                    " HAVING ROUND(saldo,2)<>0"
                .Parameters.AddWithValue("?desde", desde.Date)
                .Connection = modEntities.ClsVariablesSesion.Instancia.getConn

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)

                Dim l As New List(Of oLibroDiario)
                If fill.Rows.Count > 0 Then
                    For Each Fila As DataRow In fill.Rows
                        Dim [Lib] = New oLibroDiario
                        CargarFila(Fila, [Lib])
                        [Lib].v_observacion = "Saldo Anterior"
                        [Lib].SaldoAnte = CDec(Fila("saldo"))
                        [Lib].madre_id = CInt(Fila("madre_id"))
                        [Lib].debe = 0
                        [Lib].haber = 0
                        l.Add([Lib])
                    Next
                End If
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' For one branch, returns the real (reg_real) balance of each account that is tied to a
    ''' payment form other than CTA CTE and VALE, either directly or through its parent account.
    ''' Only lines whose process is dated before the start of Fecha count. Each row sets only
    ''' cuenta_id, SaldoAnte and madre_id.
    ''' </summary>
    Public Shared Function saldosFormasPago(SucursalID As Integer, Fecha As Date, ByRef _Conexion As MySqlConnection) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                'TRAE LOS SALDOS DE FECHA DE INICIO
                .CommandText = "SELECT l.cuenta_id,madre_id, sum(debe)-sum(haber) as saldo FROM libro_diario l" & vbNewLine &
                                " JOIN moneda m on m.id=l.moneda_id" & vbNewLine &
                                " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                                " JOIN forma_pago fp ON (fp.cuenta_id=l.cuenta_id or c.madre_id=fp.cuenta_id) AND fp.tipo NOT IN ('CTA CTE','VALE')" & vbNewLine &
                                " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine &
                                " WHERE l.reg_real AND l.sucursal_id=?sucursal_id AND p.fechahora < ?fecha AND (l.moneda_id=c.moneda_id OR m.moneda_base_id=c.moneda_id) " & vbNewLine &
                                " GROUP BY l.cuenta_id" & vbNewLine &
                                " HAVING sum(debe)-sum(haber)<>0"
                ' This cut-off compares against the process timestamp p.fechahora, not the line's
                ' vencimiento as the other balance queries do.
                .Parameters.AddWithValue("?fecha", FechaHoraDesdeInicio(Fecha))
                .Parameters.AddWithValue("?sucursal_id", SucursalID)

                .Connection = _Conexion

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)

                Dim l As New List(Of oLibroDiario)
                If fill.Rows.Count > 0 Then
                    For Each Fila As DataRow In fill.Rows
                        Dim [Lib] = New oLibroDiario
                        [Lib].cuenta_id = CInt(Fila("cuenta_id"))
                        [Lib].SaldoAnte = CDec(Fila("saldo"))
                        [Lib].madre_id = CInt(Fila("madre_id"))
                        l.Add([Lib])
                    Next
                End If
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' Returns the real movements of one branch on payment-form accounts over a date range, grouped
    ''' per process and account. It then attaches each account's opening balance from
    ''' saldosFormasPago. When SucursalSel is Nothing, the session branch is used for both queries.
    ''' </summary>
    Public Shared Function FillList(fdesde As Date, fhasta As Date, ByRef _Conexion As MySqlConnection, Optional conciliados As String = "AMBOS", Optional SucursalSel As sucursal = Nothing) As List(Of oLibroDiario)
        Dim fill As New DataTable
        Using cmd As New MySqlCommand
            With cmd
                ' DATE(fechahora) drops the time, so the range covers whole days from fdesde
                ' through fhasta inclusive.
                .CommandText = "SELECT p.fechahora,l.entidad_id,l.cuenta_id,l.proceso_id,vencimiento,sum(debe) as debe,sum(haber) as haber,madre_id FROM libro_diario l" & vbNewLine &
                    " JOIN cuenta c ON l.cuenta_id = c.id" & vbNewLine &
                    " JOIN moneda m ON m.id=l.moneda_id " & vbNewLine &
                    " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine &
                    " JOIN forma_pago fp ON (fp.cuenta_id=l.cuenta_id or c.madre_id=fp.cuenta_id) AND fp.tipo NOT IN ('CTA CTE','VALE')" & vbNewLine &
                    " WHERE l.reg_real AND (l.moneda_id=c.moneda_id OR m.moneda_base_id=c.moneda_id) AND DATE(fechahora) BETWEEN ?fdesde AND ?fhasta AND l.sucursal_id = ?sucursal_id" & vbNewLine
                ' conciliados is compared without regard to case. "AMBOS" adds no filter, "SI"
                ' keeps reconciled lines, and any other value, such as "NO", keeps unreconciled
                ' ones.
                If conciliados <> "AMBOS" Then .CommandText &= IIf(conciliados = "SI", " AND l.conciliado", " AND NOT l.conciliado") & vbNewLine
                ' Rows are ordered by the payment form's orden, then debit-side groups before
                ' credit-side ones, then process time. Groups whose debe equals haber are dropped.
                .CommandText &= " GROUP BY l.proceso_id,l.cuenta_id" & vbNewLine &
                    " HAVING debe-haber<>0" & vbNewLine &
                    " ORDER BY fp.orden, IF(sum(debe)-sum(haber)>0,0,1),p.fechahora"
                .Parameters.AddWithValue("?fdesde", fdesde.Date)
                .Parameters.AddWithValue("?fhasta", fhasta.Date)
                If SucursalSel Is Nothing Then
                    .Parameters.AddWithValue("?sucursal_id", modEntities.ClsVariablesSesion.Instancia.Sucursal.id)
                Else
                    .Parameters.AddWithValue("?sucursal_id", SucursalSel.id)
                End If


                .Connection = _Conexion

                Dim adapter As New MySqlDataAdapter(cmd)
                adapter.Fill(fill)
            End With
        End Using

        Dim saldos As New List(Of oLibroDiario)
        ' The opening balances are taken at the start of fdesde for the same branch the movement
        ' query used.
        saldos = saldosFormasPago(If(SucursalSel Is Nothing, modEntities.ClsVariablesSesion.Instancia.Sucursal.id, SucursalSel.id), fdesde.Date, _Conexion)

        Dim l As New List(Of oLibroDiario)
        If fill.Rows.Count > 0 Then
            For Each Fila As DataRow In fill.Rows
                'para cada operacion que aporta saldos, busco de la lista
                Dim [Lib] = New oLibroDiario
                CargarFila(Fila, [Lib])
                ' Each movement takes the first remaining balance of its account, and that balance
                ' is then removed, so only the first movement of each account carries it. For
                ' example, with balances {account 5: 100, account 7: -20} and two movements on
                ' account 5, the first gets 100, the second keeps 0, and account 7's balance is
                ' appended at the end.
                If saldos.Count > 0 Then
                    Dim ldList = saldos.Where(Function(tmp) tmp.cuenta_id = [Lib].cuenta_id)
                    If ldList.Count > 0 Then
                        [Lib].SaldoAnte = ldList.First.SaldoAnte
                        saldos.Remove(ldList.First)
                    End If
                End If
                l.Add([Lib])

            Next
        End If
        ' Balances of accounts that had no movement in the range are appended as rows of their
        ' own. Those rows carry only cuenta_id, madre_id and SaldoAnte.
        If saldos.Count > 0 Then
            l.AddRange(saldos)
        End If

        Return l
    End Function
    ''' <summary>
    ''' Returns the purchase tax book per process. One inner query sums credit IVA per process, and
    ''' another sums credit SUNTUARIO per process. The outer query adds them up per proceso_id.
    ''' total is always 0 in this result. Only reconciled lines in moneda_id 1 count.
    ''' </summary>
    Public Shared Function FillLibroCompra(Desde As Date, Hasta As Date) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)
                .Connection = ClsVariablesSesion.Instancia.getConn
                ' LIKE without wildcards matches the whole name, so only impuesto rows named
                ' exactly IVA or SUNTUARIO qualify, within the column collation's case rules. Each
                ' tax amount is haber minus debe.
                .CommandText = "SELECT fechahora,id,cuota,cuotas,debe,haber,conciliado,vencimiento,comprobante,cuenta_id,proceso_id,sucursal_id,entidad_id,moneda_id,madre_id,sum(total) as total,sum(iva) as iva,sum(suntuario) as suntuario FROM(" & vbNewLine &
                "SELECT fechahora," & modEntities.libro_diario.CAMPOS & ",madre_id,0 as total,sum(haber)-sum(debe) as iva,0 as suntuario FROM libro_diario l" & vbNewLine &
                " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine &
                " WHERE l.moneda_id=1 AND l.conciliado AND l.cuenta_id IN (SELECT cuenta_id FROM impuesto WHERE tipo='CREDITO' AND nombre like 'IVA') AND fechahora BETWEEN ?fecha1 AND ?fecha2" & vbNewLine &
                " GROUP BY l.proceso_id" & vbNewLine &
                " UNION" & vbNewLine &
                "SELECT fechahora," & modEntities.libro_diario.CAMPOS & ",madre_id,0 as total,0 as iva,sum(haber)-sum(debe) as suntuario FROM libro_diario l" & vbNewLine &
                " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine &
                " WHERE l.moneda_id=1 AND l.conciliado AND l.cuenta_id IN (SELECT cuenta_id FROM impuesto WHERE tipo='CREDITO' AND nombre like 'SUNTUARIO') AND fechahora BETWEEN ?fecha1 AND ?fecha2" & vbNewLine &
                " GROUP BY l.proceso_id" & vbNewLine &
                ") as t1" & vbNewLine &
                "GROUP BY t1.proceso_id"
                ' Desde and Hasta are bound with their time parts and compared with fechahora. A
                ' Hasta at midnight therefore leaves out lines later that same day.
                .Parameters.AddWithValue("?fecha1", Desde)
                .Parameters.AddWithValue("?fecha2", Hasta)

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)
                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    If Fila("fechahora") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fechahora").ToString)
                    If Fila("total") IsNot DBNull.Value Then [Lib].total = CDec(Fila("total"))
                    If Fila("iva") IsNot DBNull.Value Then [Lib].iva = CDec(Fila("iva"))
                    If Fila("suntuario") IsNot DBNull.Value Then [Lib].suntuario = CDec(Fila("suntuario"))
                    l.Add([Lib])
                Next
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' Returns every line on a credit-tax account due between desde and hasta, one row per ledger
    ''' line, ordered by due date and then by the last eight characters of comprobante. The lines
    ''' must be reconciled, in moneda_id 1, and in the company's reconciled branches.
    ''' </summary>
    Public Shared Function FillIvaCompra(desde As Date, hasta As Date, Optional ivaConciliado As Boolean = False) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)
                .Connection = ClsVariablesSesion.Instancia.getConn
                .CommandText = "SELECT p.fechahora," & modEntities.libro_diario.CAMPOS & ",madre_id FROM libro_diario l " & vbNewLine &
                " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine
                ' When ivaConciliado is True, the inner join keeps only lines already attached to
                ' a libro_iva_linea. GROUP BY l.id collapses any duplicates that join could
                ' produce.
                If ivaConciliado Then
                    .CommandText &= " JOIN libro_iva_linea lil ON lil.libro_diario_id=l.id" & vbNewLine
                End If
                .CommandText &=
                " WHERE l.moneda_id=1 AND l.conciliado AND l.vencimiento BETWEEN ?desde AND ?hasta AND cuenta_id IN (SELECT cuenta_id FROM impuesto WHERE tipo='CREDITO') AND l.sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursalesConciliadas & ")" & vbNewLine &
                " GROUP BY l.id" & vbNewLine &
                " ORDER BY l.vencimiento,RIGHT(l.comprobante,8)"
                .Parameters.AddWithValue("?desde", desde.Date)
                .Parameters.AddWithValue("?hasta", hasta.Date)

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)
                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    If Fila("fechahora") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fechahora").ToString)
                    l.Add([Lib])
                Next
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' Selects by the IVA book's periodo rather than by the line's due date. It applies no
    ''' tax-account condition, so any reconciled peso line linked to a book line within that period
    ''' is returned.
    ''' </summary>
    Public Shared Function FillIvaConciliados(desde As Date, hasta As Date) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)
                .Connection = ClsVariablesSesion.Instancia.getConn
                .CommandText = "SELECT p.fechahora," & modEntities.libro_diario.CAMPOS & ",madre_id FROM libro_diario l " & vbNewLine &
                " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine &
                " JOIN libro_iva_linea lil ON lil.libro_diario_id=l.id " & vbNewLine &
                " JOIN libro_iva li ON li.id=lil.libro_iva_id " & vbNewLine &
                " WHERE l.moneda_id=1 AND l.conciliado AND li.periodo BETWEEN ?desde AND ?hasta " & vbNewLine &
                " AND l.sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursalesConciliadas & ")" & vbNewLine &
                " GROUP BY l.id" & vbNewLine &
                " ORDER BY l.vencimiento,RIGHT(l.comprobante,8)"
                .Parameters.AddWithValue("?desde", desde.Date)
                .Parameters.AddWithValue("?hasta", hasta.Date)

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)
                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    If Fila("fechahora") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fechahora").ToString)
                    l.Add([Lib])
                Next
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' Returns the sales book. Three inner queries each group per process: payment-form accounts
    ''' and their children give total as debe minus haber, and debit IVA and debit SUNTUARIO give
    ''' iva and suntuario as haber minus debe. For example, a 121 sale with 21 of IVA gives total
    ''' 121 and iva 21. The outer query sums these per process when tipoVenta is FACTURA, and per
    ''' fiscal lot otherwise.
    ''' </summary>
    Public Shared Function FillLibroVenta(Desde As Date, Hasta As Date, Optional tipoVenta As String = "FACTURA",
                                          Optional Suc As sucursal = Nothing) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand : With cmd
                Dim l As New List(Of oLibroDiario)
                Dim strSucids As String
                ' A given sucursal narrows the book to that one branch. Without one, the company's
                ' reconciled branches are used.
                If Suc IsNot Nothing Then
                    strSucids = CStr(Suc.id)
                Else
                    strSucids = ClsVariablesSesion.Instancia.Empresa.StringIdsSucursalesConciliadas
                End If
                .Connection = ClsVariablesSesion.Instancia.getConn
                ' For lots, v_ivaComprob joins numero and nro_lote after left-padding them with
                ' zeros and keeping the last 4 and 8 characters. For example, numero 5 and
                ' nro_lote 123 give "0005 - 0000123".
                .CommandText = "SELECT fecha,id,cuota,cuotas,debe,haber,conciliado,vencimiento,comprobante" & IIf(tipoVenta = "FACTURA", "", ",CONCAT(RIGHT(CONCAT('0000', CAST(numero as CHAR)), 4),"" - "",RIGHT(CONCAT('0000', CAST(nro_lote as CHAR)), 8)) as v_ivaComprob") &
                    ",cuenta_id,proceso_id,sucursal_id,entidad_id,moneda_id,madre_id,sum(total) as total,sum(iva) as iva,sum(suntuario) as suntuario FROM(" & vbNewLine &
                    "SELECT f.fecha," & modEntities.libro_diario.CAMPOS & ",madre_id,sum(debe)-sum(haber) as total,0 as iva,0 as suntuario" & IIf(tipoVenta = "FACTURA", "", ", nro_lote, numero") & vbNewLine &
                    " FROM libro_diario l" & vbNewLine &
                    " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                    " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine &
                    " JOIN factura f on f.proceso_id=l.proceso_id " & vbNewLine
                ' The fiscal lot joins are added to each of the three inner queries when tipoVenta
                ' is not FACTURA. This keeps only invoices that belong to a lot and supplies the
                ' nro_lote and numero columns.
                If tipoVenta <> "FACTURA" Then .CommandText &= "JOIN fiscal_lote_linea fll ON fll.factura_id=f.id " & vbNewLine &
                    "JOIN fiscal_lote fl ON fl.id=fll.fiscal_lote_id" & vbNewLine &
                    "JOIN fiscal fi ON fi.id=fl.fiscal_id"

                ' FACTURA keeps invoices whose tipo is not 'T', and every other tipoVenta keeps
                ' only tipo 'T'. The same test is repeated in all three inner queries, so the
                ' parts stay consistent.
                .CommandText &= " WHERE l.moneda_id=1 AND l.conciliado AND (l.cuenta_id IN (SELECT cuenta_id FROM forma_pago WHERE aplicable<>'') OR c.madre_id IN (SELECT cuenta_id FROM forma_pago WHERE aplicable<>'')) AND fechahora BETWEEN ?fecha1 AND ?fecha2" & vbNewLine &
                    " AND l.sucursal_id IN (" & strSucids & ") AND f.tipo" & IIf(tipoVenta.ToUpper = "FACTURA", "<>", "=") & "'T'" & vbNewLine &
                    " GROUP BY l.proceso_id" & vbNewLine &
                    " UNION" & vbNewLine &
                    "SELECT f.fecha," & modEntities.libro_diario.CAMPOS & ",madre_id,0 as total,sum(haber)-sum(debe) as iva,0 as suntuario" & IIf(tipoVenta = "FACTURA", "", ", nro_lote, numero") & vbNewLine &
                    "FROM libro_diario l" & vbNewLine &
                    " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                    " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine &
                    " JOIN factura f on f.proceso_id=l.proceso_id " & vbNewLine
                If tipoVenta <> "FACTURA" Then .CommandText &= "JOIN fiscal_lote_linea fll ON fll.factura_id=f.id " & vbNewLine &
                    "JOIN fiscal_lote fl ON fl.id=fll.fiscal_lote_id" & vbNewLine &
                    "JOIN fiscal fi ON fi.id=fl.fiscal_id"

                .CommandText &= " WHERE l.moneda_id=1 AND l.conciliado AND l.cuenta_id IN (SELECT cuenta_id FROM impuesto WHERE tipo='DEBITO' AND nombre like 'IVA') AND f.fecha BETWEEN ?fecha1 AND ?fecha2" & vbNewLine &
                    " AND l.sucursal_id IN (" & strSucids & ") AND f.tipo" & IIf(tipoVenta.ToUpper = "FACTURA", "<>", "=") & "'T'" & vbNewLine &
                    " GROUP BY l.proceso_id" & vbNewLine &
                    " UNION" & vbNewLine &
                    "SELECT f.fecha," & modEntities.libro_diario.CAMPOS & ",madre_id,0 as total,0 as iva,sum(haber)-sum(debe) as suntuario" & IIf(tipoVenta = "FACTURA", "", ", nro_lote, numero") & vbNewLine &
                    "FROM libro_diario l" & vbNewLine &
                    " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                    " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine &
                    " JOIN factura f on f.proceso_id=l.proceso_id " & vbNewLine
                If tipoVenta <> "FACTURA" Then .CommandText &= "JOIN fiscal_lote_linea fll ON fll.factura_id=f.id " & vbNewLine &
                    "JOIN fiscal_lote fl ON fl.id=fll.fiscal_lote_id" & vbNewLine &
                    "JOIN fiscal fi ON fi.id=fl.fiscal_id"

                .CommandText &= " WHERE l.moneda_id=1 AND l.conciliado AND l.cuenta_id IN (SELECT cuenta_id FROM impuesto WHERE tipo='DEBITO' AND nombre like 'SUNTUARIO') AND f.fecha BETWEEN ?fecha1 AND ?fecha2" & vbNewLine &
                    " AND l.sucursal_id IN (" & strSucids & ") AND f.tipo" & IIf(tipoVenta.ToUpper = "FACTURA", "<>", "=") & "'T'" & vbNewLine &
                    " GROUP BY l.proceso_id" & vbNewLine &
                    ") as t1" & vbNewLine &
                    "GROUP BY " & IIf(tipoVenta.ToUpper = "FACTURA", "t1.proceso_id", "t1.nro_lote") & vbNewLine &
                    " ORDER BY fecha,comprobante"
                .Parameters.AddWithValue("?fecha1", FechaHoraDesdeInicio(Desde))
                .Parameters.AddWithValue("?fecha2", FechaHoraHastaFin(Hasta))

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)
                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    If Fila("fecha") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fecha").ToString)
                    If Fila("total") IsNot DBNull.Value Then [Lib].total = CDec(Fila("total"))
                    If Fila("iva") IsNot DBNull.Value Then [Lib].iva = CDec(Fila("iva"))
                    If Fila("suntuario") IsNot DBNull.Value Then [Lib].suntuario = CDec(Fila("suntuario"))
                    ' v_ivaComprob is read only when the query selected it. Both tests compare
                    ' tipoVenta with FACTURA without regard to case.
                    If tipoVenta <> "FACTURA" AndAlso Fila("v_ivaComprob") IsNot DBNull.Value Then
                        [Lib].v_ivaComprob = CStr(Fila("v_ivaComprob"))
                    End If
                    l.Add([Lib])
                Next
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' Returns sales, credit note and debit note lines per process and account. Lines qualify on
    ''' payment-form accounts, on financing-plan interest accounts, on debit-tax accounts or on
    ''' convenio accounts. The range is applied to the invoice date.
    ''' </summary>
    Public Shared Function FillLibroVentaCross(desde As Date, hasta As Date,
                                          Optional suc As sucursal = Nothing,
                                          Optional lstPv As List(Of pto_vta) = Nothing, Optional anuladas As Boolean = False) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand : With cmd
                Dim l As New List(Of oLibroDiario)
                Dim strSucIds As String
                Dim strPvIds = ""
                ' A sucursal with id 0 is treated the same as no sucursal.
                If suc IsNot Nothing AndAlso suc.id <> 0 Then
                    strSucIds = CStr(suc.id)
                Else
                    strSucIds = ClsVariablesSesion.Instancia.Empresa.StringIdsSucursalesConciliadas
                End If
                ' Giving points of sale widens the branch list to all of the company's branches.
                ' The point-of-sale ids then become the real filter.
                If lstPv IsNot Nothing AndAlso lstPv.Count <> 0 Then
                    For Each pv As pto_vta In lstPv
                        strPvIds &= pv.id & ","
                    Next
                    strPvIds = strPvIds.Remove(strPvIds.Length - 1, 1)
                    'no puedo filtrar la entidad porque e suna cuenta creada para points of sale
                    strSucIds = ClsVariablesSesion.Instancia.Empresa.StringIdsTodasSucursales
                End If
                .Connection = ClsVariablesSesion.Instancia.getConn

                Dim strIdsFormaPago As New List(Of Integer)

                ' Collects each payment form with a non-empty aplicable and a non-zero cuenta_id,
                ' together with all of that account's child accounts.
                For Each f In modEntities.ClsEnumerados.Instancia.Formas_Pago.FindAll(Function(x) x.aplicable <> "" And x.cuenta_id <> 0)
                    strIdsFormaPago.Add(f.cuenta_id)
                    strIdsFormaPago.AddRange(f.Cuenta.vLstHijos.Select(Function(x) x.id))
                Next
                strIdsFormaPago.AddRange(modEntities.ClsEnumerados.Instancia.lst_PlanesFinanciacion.FindAll(Function(x) x.cuenta_interes_id > 0).Select(Function(x) x.cuenta_interes_id).ToList)
                ' Zeros from plans without an interest account are removed, and duplicates are
                ' collapsed. At least one id must remain, because an empty String.Join would leave
                ' IN () in the SQL, which MySQL rejects.
                strIdsFormaPago = strIdsFormaPago.FindAll(Function(x) x <> 0).Distinct.ToList

                Dim campos = libro_diario.CAMPOS
                campos = campos.Replace("l.debe", "SUM(debe) as debe")
                campos = campos.Replace("l.haber", "SUM(haber) as haber")

                .CommandText = "SELECT f.fecha," & campos & "" & vbNewLine &
                    " FROM libro_diario l" & vbNewLine &
                    " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                    " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine
                ' With anuladas True, an invoice is matched through its anulado column holding the
                ' line's process id. Otherwise it is matched through its own proceso_id.
                If anuladas Then
                    .CommandText &= " JOIN factura f ON f.anulado=l.proceso_id" & vbNewLine
                Else
                    .CommandText &= " JOIN factura f ON f.proceso_id=l.proceso_id" & vbNewLine
                End If

                .CommandText &= " WHERE l.moneda_id=1 AND l.conciliado AND f.tipo_factura in ('VENTA','NOTA DE CREDITO','NOTA DE DEBITO')" & vbNewLine &
                    " AND (l.cuenta_id IN (" & String.Join(",", strIdsFormaPago) & ") OR l.cuenta_id IN (SELECT cuenta_id FROM impuesto WHERE tipo='DEBITO' ) OR l.cuenta_id IN (SELECT DISTINCT cuenta_id FROM convenio)) AND f.fecha BETWEEN ?fecha1 AND ?fecha2" & vbNewLine &
                    " AND f.sucursal_id IN (" & strSucIds & ") "
                If strPvIds.Length <> 0 Then
                    .CommandText &= " AND f.pto_vta_id IN (" & strPvIds & ") "
                End If
                .CommandText &= " GROUP BY l.proceso_id,l.cuenta_id" & vbNewLine &
                    " ORDER BY f.fecha,comprobante"
                ' desde and hasta are bound with their time parts, and f.fecha is compared against
                ' them.
                .Parameters.AddWithValue("?fecha1", desde)
                .Parameters.AddWithValue("?fecha2", hasta)
                'si la cuenta_interes_id no existe, a veces existe porque los gestores son inconsistentes
                'es latente que se estay usando una cuenta_interes_id en la facturacion pero algo mal configurada, hay q solucionar_
                'esto viene ocurriendo x varios motivos uno de ellos es q ningun gestor puede GUARDAR el plan de financiacio sin la cuenta_interes_id
                'cuando su gestor esta pareado comercialmente_
                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)
                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    If Fila("fecha") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fecha").ToString)
                    l.Add([Lib])
                Next
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' Returns reconciled peso lines on retention accounts, per process and account, dated by due
    ''' date. The range applies to due date, and the due date also fills Fecha through the fecha
    ''' alias. A retention row counts when its empty_id is null or equals the company of the line's
    ''' branch.
    ''' </summary>
    Public Shared Function FillRetLibroVenta(desde As Date, hasta As Date,
                                          Optional suc As sucursal = Nothing) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand : With cmd
                Dim l As New List(Of oLibroDiario)
                Dim strSucids As String
                If suc IsNot Nothing Then
                    strSucids = CStr(suc.id)
                Else
                    strSucids = ClsVariablesSesion.Instancia.Empresa.StringIdsSucursalesConciliadas
                End If
                .Connection = ClsVariablesSesion.Instancia.getConn
                Dim campos = libro_diario.CAMPOS
                campos = campos.Replace("l.debe", "SUM(debe) as debe")
                campos = campos.Replace("l.haber", "SUM(haber) as haber")

                .CommandText = "SELECT  l.vencimiento as fecha," & campos & "" & vbNewLine &
                    " FROM libro_diario l" & vbNewLine &
                    " JOIN sucursal s ON s.id=l.sucursal_id" & vbNewLine &
                    " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                    " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine &
                    " WHERE l.moneda_id=1 AND l.conciliado" & vbNewLine &
                    " AND l.cuenta_id IN (SELECT cuenta_id FROM retencion WHERE ISNULL(empresa_id) OR empresa_id=s.empresa_id) AND l.vencimiento BETWEEN ?fecha1 AND ?fecha2" & vbNewLine &
                    " AND l.sucursal_id IN (" & strSucids & ") " & vbNewLine &
                    " GROUP BY l.proceso_id,l.cuenta_id" & vbNewLine &
                    " ORDER BY l.vencimiento,comprobante" & vbNewLine
                .Parameters.AddWithValue("?fecha1", desde)
                .Parameters.AddWithValue("?fecha2", hasta)

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)
                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    If Fila("fecha") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fecha").ToString)
                    l.Add([Lib])
                Next
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' Returns one row per account with summed debe, haber and their difference as saldo. It covers
    ''' peso lines whose process operation date lies between desde and hasta. The columns are copied
    ''' by hand here, without CargarFila.
    ''' </summary>
    Public Shared Function FillSumasYSaldos(desde As Date, hasta As Date, Optional cuentasId As String = "", Optional conciliados As Boolean? = Nothing, Optional Suc As sucursal = Nothing, Optional Real As Boolean? = Nothing) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)
                .Connection = ClsVariablesSesion.Instancia.getConn
                .CommandText = "SELECT l.cuenta_id, madre_id, sum(debe) as debe, sum(haber) as haber, sum(debe)-sum(haber) as saldo,l.proceso_id " & vbNewLine &
                               "FROM libro_diario l" & vbNewLine &
                               " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine &
                               " JOIN moneda m on m.id=l.moneda_id" & vbNewLine &
                               " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                               " WHERE l.moneda_id=1 AND p.fecha_operacion BETWEEN ?desde AND ?hasta AND (l.moneda_id=c.moneda_id OR m.moneda_base_id=c.moneda_id) "
                'el problema d elas busquedas en las cuenta hijas, no rankea en vencimiento sino en la fecha de operacion
                'a veces hay facturas atrasadas, gastos y finalmente saldos que luego se resuelven _
                'y se deberia ver en el balance para saber si la evoluacion del negocio es o no favorable

                If cuentasId <> "" Then .CommandText &= " AND l.cuenta_id IN (" & cuentasId & ")"
                ' For a Real value, True adds "AND  l.reg_real" and False adds "AND NOT
                ' l.reg_real".
                If Real IsNot Nothing Then .CommandText &= " AND " & IIf(Real, "", "NOT") & " l.reg_real"
                ' A sucursal with a positive id limits the rows to that branch. Otherwise all of
                ' the session company's branches are included.
                If Suc IsNot Nothing AndAlso Suc.id > 0 Then
                    .CommandText &= " AND l.sucursal_id=?sucursal_id"
                    .Parameters.AddWithValue("?sucursal_id", Suc.id)
                Else
                    .CommandText &= " AND l.sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ")"
                End If
                If conciliados IsNot Nothing Then
                    .CommandText &= " AND l.conciliado=?conciliados"
                    .Parameters.AddWithValue("?conciliados", conciliados)
                End If
                ' Ordering by fecha_operacion after grouping by account takes one process date per
                ' group, so the row order follows a sample date from each account.
                .CommandText &= vbNewLine & " GROUP BY l.cuenta_id" & vbNewLine
                .CommandText &= " ORDER BY p.fecha_operacion" & vbNewLine
                'NO PUEDO HACER UN HAVING porque estoy agrupando por cuenta_id
                'y si quiero saber una madre que saldo total tiene sumando uno de sus hijos que esta en 0 pero en la madre tiene saldo(sin cuentas hijas) no algoritmo no hay cuenta q sirva

                .Parameters.AddWithValue("?desde", desde)
                .Parameters.AddWithValue("?hasta", hasta)

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)
                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    If Fila("proceso_id") IsNot DBNull.Value Then [Lib].proceso_id = CInt(Fila("proceso_id"))
                    If Fila("cuenta_id") IsNot DBNull.Value Then [Lib].cuenta_id = CInt(Fila("cuenta_id"))
                    If Fila("madre_id") IsNot DBNull.Value Then [Lib].madre_id = CInt(Fila("madre_id"))
                    If Fila("debe") IsNot DBNull.Value Then [Lib].debe = CDec(Fila("debe"))
                    If Fila("haber") IsNot DBNull.Value Then [Lib].haber = CDec(Fila("haber"))
                    If Fila("saldo") IsNot DBNull.Value Then [Lib].saldo = CDec(Fila("saldo"))
                    l.Add([Lib])
                Next
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' Returns the ungrouped ledger lines of the session branch whose process operation date falls
    ''' in the range, ordered by that date. Fecha is set from the due date, and v_observacion from
    ''' the process note.
    ''' </summary>
    Public Shared Function FillMayor(desde As Date, hasta As Date, Optional cuentasId As String = "", Optional conciliados As Boolean? = Nothing, Optional Real As Boolean? = Nothing) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)
                .Connection = ClsVariablesSesion.Instancia.getConn
                .CommandText = "SELECT l.cuenta_id, madre_id, l.vencimiento as fechahora, debe, haber, l.entidad_id, p.observacion,l.proceso_id " & vbNewLine &
                               "FROM libro_diario l" & vbNewLine &
                               " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine &
                               " JOIN moneda m on m.id=l.moneda_id" & vbNewLine &
                               " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                               " WHERE l.sucursal_id=?sucursal_id AND p.fecha_operacion BETWEEN ?desde AND ?hasta AND (l.moneda_id=c.moneda_id OR m.moneda_base_id=c.moneda_id) "
                ' cuentasId is pasted into IN (...) as given, and an empty string means all
                ' accounts. No currency filter beyond the account-currency match is applied, so
                ' lines in any qualifying currency are included.
                If cuentasId <> "" Then .CommandText &= " AND l.cuenta_id IN (" & cuentasId & ")"
                If Real IsNot Nothing Then .CommandText &= " AND " & IIf(Real, "", "NOT") & " l.reg_real"
                If conciliados IsNot Nothing Then
                    .CommandText &= " AND l.conciliado=?conciliados"
                    .Parameters.AddWithValue("?conciliados", conciliados)
                End If
                .CommandText &= " ORDER BY p.fecha_operacion" & vbNewLine
                .Parameters.AddWithValue("?desde", desde)
                .Parameters.AddWithValue("?hasta", hasta)
                .Parameters.AddWithValue("?sucursal_id", ClsVariablesSesion.Instancia.Sucursal.id)
                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)

                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    If Fila("proceso_id") IsNot DBNull.Value Then [Lib].proceso_id = CInt(Fila("proceso_id"))
                    If Fila("cuenta_id") IsNot DBNull.Value Then [Lib].cuenta_id = CInt(Fila("cuenta_id"))
                    If Fila("madre_id") IsNot DBNull.Value Then [Lib].madre_id = CInt(Fila("madre_id"))
                    If Fila("fechahora") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fechahora").ToString)
                    If Fila("debe") IsNot DBNull.Value Then [Lib].debe = CDec(Fila("debe"))
                    If Fila("haber") IsNot DBNull.Value Then [Lib].haber = CDec(Fila("haber"))
                    If Fila("entidad_id") IsNot DBNull.Value Then [Lib].entidad_id = CInt(Fila("entidad_id"))
                    If Fila("observacion") IsNot DBNull.Value Then [Lib].v_observacion = CStr(Fila("observacion"))
                    l.Add([Lib])
                Next
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' Returns expense-type account lines due between desde and hasta, summed per branch, account
    ''' and process. The time parts of desde and hasta are dropped, so both end days count in full.
    ''' </summary>
    Public Shared Function FillGastos(desde As Date, hasta As Date, Optional conciliados As Boolean? = Nothing, Optional SucursalID As Integer = 0, Optional regReal As Boolean? = Nothing) As List(Of oLibroDiario) 'XQ EL VENCIMIENTO Y NO FECHAOPERACION
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)

                .Connection = ClsVariablesSesion.Instancia.getConn
                Dim campos = libro_diario.CAMPOS
                campos = campos.Replace("l.debe", "SUM(debe) as debe")
                campos = campos.Replace("l.haber", "SUM(haber) as haber")

                .CommandText = "SELECT fechahora," & campos & ",madre_id FROM libro_diario l " & vbNewLine &
                    " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                    " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine &
                    " WHERE l.cuenta_id IN (SELECT cuenta_id FROM gasto_tipo) AND l.vencimiento BETWEEN ?desde AND ?hasta  " & vbNewLine
                'ESTE REPORTE NO SE ELIGE POR SUCSALIAL, SI POR EMPRESA
                If SucursalID > 0 Then
                    ' A positive SucursalID limits the rows to that branch. Otherwise every branch
                    ' of the session company is included.
                    .CommandText &= " AND l.sucursal_id=?sucursal_id"
                    .Parameters.AddWithValue("?sucursal_id", SucursalID)
                Else
                    .CommandText &= " AND l.sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ")"
                End If
                If regReal IsNot Nothing Then
                    .CommandText &= " AND l.reg_real=?reg_real"
                    .Parameters.AddWithValue("?reg_real", regReal)
                End If
                If conciliados IsNot Nothing Then
                    .CommandText &= " AND l.conciliado=?conciliados" & vbNewLine
                    .Parameters.AddWithValue("?conciliados", conciliados)
                End If
                .CommandText &= " GROUP BY l.sucursal_id, l.cuenta_id,l.proceso_id"
                .Parameters.AddWithValue("?desde", desde.Date)
                .Parameters.AddWithValue("?hasta", hasta.Date)

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)

                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    If Fila("fechahora") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fechahora").ToString)
                    l.Add([Lib])
                Next
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' Returns credit-tax lines of the given processes. ProcesoIDs must not be empty, because
    ''' trimming the trailing comma from an empty string throws.
    ''' </summary>
    Public Shared Function FillImpuestosGastos(ProcesoIDs As List(Of Integer), Optional AgruparPorCuenta As Boolean = True, Optional regReal? As Boolean = Nothing, Optional agruparPorEntidad As Boolean = False) As List(Of oLibroDiario) 'XQ EL VENCIMIENTO Y NO FECHAOPERACION
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)
                Dim StrId = ""
                .Connection = modEntities.ClsVariablesSesion.Instancia.getConn
                For Each i In ProcesoIDs
                    StrId &= i & ","
                Next
                StrId = StrId.Remove(StrId.Length - 1)
                Dim campos = libro_diario.CAMPOS
                ' Grouping options: by default the rows are summed per account. agruparPorEntidad
                ' adds the entity to that grouping, or with AgruparPorCuenta False groups by
                ' entity alone. With both flags False, every line comes back on its own.
                If AgruparPorCuenta Then
                    campos = campos.Replace("l.debe", "SUM(debe) as debe")
                    campos = campos.Replace("l.haber", "SUM(haber) as haber")
                End If
                .CommandText = "SELECT fechahora," & campos & ",madre_id FROM libro_diario l " & vbNewLine &
                    " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                    " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine &
                    " WHERE l.cuenta_id IN (select cuenta_id FROM impuesto WHERE tipo='CREDITO') AND l.proceso_id IN (" & StrId & ") " & vbNewLine
                If regReal IsNot Nothing Then
                    .CommandText &= " AND l.reg_real=?reg_real"
                    .Parameters.AddWithValue("?reg_real", regReal)
                End If
                If AgruparPorCuenta Then
                    .CommandText &= " GROUP BY l.cuenta_id"
                End If
                If agruparPorEntidad Then
                    If AgruparPorCuenta Then
                        .CommandText &= ", l.entidad_id"
                    Else
                        .CommandText &= " GROUP BY l.entidad_id"
                    End If
                End If

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)

                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    If Fila("fechahora") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fechahora").ToString)
                    l.Add([Lib])
                Next
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' An instance method that reads no instance state. It loads client instalment lines, then
    ''' looks up the debit lines listed in each instalment's group_concat_id and the invoices of
    ''' their processes. For each instalment, it copies the amount, invoice date and invoice number
    ''' of the first debit line whose comprobante and entidad_id match.
    ''' </summary>
    Public Function CargarCuotas(Optional lstSucursales As List(Of sucursal) = Nothing, Optional conciliados? As Boolean = Nothing, Optional vencimineto? As Date = Nothing) As List(Of libro_diario)
        Dim l As New List(Of libro_diario)
        ' All other arguments of FillListByCuotasCliente are fixed here. Only the branch list, the
        ' reconciled flag and the due date come from the caller.
        l = libro_diario.FillListByCuotasCliente(ClsVariablesSesion.Instancia.getConn, 0, Nothing, False, "", lstSucursales, conciliados, vencimineto, Nothing, 0, False, True)
        'ahora traigo las cuotas del proceso
        Dim gpIds As New List(Of Integer)
        ' Each group_concat_id is a comma list of ids. IsNumeric drops blank or non-numeric
        ' pieces, so "12,,x,30" yields 12 and 30.
        For Each [Lib] In l.Select(Function(tmp) tmp.group_concat_id).ToList
            For Each Id As String In [Lib].Split(","c)
                If IsNumeric(Id) Then
                    gpIds.Add(CInt(Id))
                End If
            Next
        Next
        Dim lstDebe = libro_diario.FillListByIds(gpIds, ClsVariablesSesion.Instancia.getConn)


        Dim procIds As New List(Of factura)
        ' Invoices are loaded once, for the distinct processes of all the debit lines, and are
        ' then matched in memory.
        procIds = factura.FillListByProcesoIds(lstDebe.Select(Function(ld) ld.proceso_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
        'cargar la grilla siendo la cta cte del cliente el destino, puede tener muchos haberes

        For Each [Lib] In l
            'dejo el comprobante de la cta cte del cliente
            Dim ListCtaCteMD = From ld In lstDebe
                               Join f In procIds On ld.proceso_id Equals f.proceso_id
                               Where [Lib].comprobante = ld.comprobante And [Lib].entidad_id = ld.entidad_id

            ' The match on comprobante follows Option Compare Text, so vouchers that differ only
            ' in letter case still pair up. The imported amount is rounded to two decimals.
            If ListCtaCteMD.Count > 0 Then
                [Lib].v_imputa = Math.Round(ListCtaCteMD.First.ld.v_Importe, 2)
                [Lib].fechahora = ListCtaCteMD.First.f.fecha
                [Lib].vComprobante = ListCtaCteMD.First.f.v_PrefijoTipoNro
            End If
        Next

        Return l

    End Function
    ''' <summary>
    ''' Returns client current-account lines due on or before hasta, summed per entity and account,
    ''' with non-zero totals only. Only lines whose entity is a client are included.
    ''' </summary>
    Public Shared Function FillDeudoresxCuenta(hasta As Date, Optional SucursalID As Integer = 0) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)
                .Connection = ClsVariablesSesion.Instancia.getConn
                Dim campos = libro_diario.CAMPOS
                campos = campos.Replace("l.debe", "SUM(debe) as debe")
                campos = campos.Replace("l.haber", "SUM(haber) as haber")
                Dim strIdsCuentas = ","
                ' The parent accounts of the clients' CTA CTE forms, pasted into IN (...) below.
                strIdsCuentas = String.Join(",", modEntities.ClsEnumerados.Instancia.Formas_Pago.FindAll(Function(f) f.aplicable.Contains("CLIENTE") And f.tipo = "CTA CTE").Select(Function(f) f.Cuenta.madre_id))
                .CommandText = "SELECT fechahora," & campos & ",madre_id,p.observacion FROM libro_diario l " & vbNewLine &
                    " JOIN proceso as p ON p.id=l.proceso_id" & vbNewLine &
                    " JOIN cuenta ON l.cuenta_id= cuenta.id" & vbNewLine &
                    " JOIN entidad e ON e.id=l.entidad_id" & vbNewLine &
                    " JOIN cliente c ON e.id=c.entidad_id" & vbNewLine &
                    " WHERE l.vencimiento <= ?hasta AND cuenta.madre_id IN (" & strIdsCuentas & ") AND l.sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ")" & vbNewLine
                ' SucursalID narrows the rows within the company branch list. It is an extra
                ' condition and does not replace that list.
                If SucursalID > 0 Then
                    .CommandText &= " AND l.sucursal_id=?sucursal_id" & vbNewLine
                    .Parameters.AddWithValue("?sucursal_id", SucursalID)
                End If
                .CommandText &= " GROUP BY l.entidad_id,l.cuenta_id" & vbNewLine &
                    " HAVING SUM(debe-haber)<>0" & vbNewLine
                .Parameters.AddWithValue("?hasta", hasta.Date)

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)

                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    If Fila("fechahora") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fechahora").ToString)
                    If Fila("observacion") IsNot DBNull.Value Then [Lib].v_observacion = CStr(Fila("observacion"))
                    l.Add([Lib])
                Next
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' Returns client current-account lines due between desde and hasta, summed per entity. Opening
    ''' balances from before desde are merged in by account and entity, and any unmatched balances
    ''' are appended at the end.
    ''' </summary>
    Public Shared Function FillDeudores(desde As Date, hasta As Date, Optional SucursalID As Integer = 0) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)
                .Connection = ClsVariablesSesion.Instancia.getConn

                Dim campos = libro_diario.CAMPOS
                campos = campos.Replace("l.debe", "SUM(debe) as debe")
                campos = campos.Replace("l.haber", "SUM(haber) as haber")
                ' This subquery needs aplicable to start with CLIENTE, while FillDeudoresxCuenta
                ' accepts CLIENTE anywhere in the text, so the two reports can cover different
                ' accounts.
                Dim strIdsCuentas = "SELECT madre_id FROM forma_pago fp join cuenta cu on cu.id=fp.cuenta_id WHERE aplicable LIKE 'CLIENTE%' AND tipo LIKE 'CTA CTE'"
                .CommandText = "SELECT fechahora," & campos & ",madre_id,p.observacion FROM libro_diario l " & vbNewLine &
                    " JOIN proceso as p ON p.id=l.proceso_id" & vbNewLine &
                    " JOIN cuenta ON l.cuenta_id= cuenta.id" & vbNewLine &
                    " JOIN entidad e ON e.id=l.entidad_id" & vbNewLine &
                    " JOIN cliente c ON e.id=c.entidad_id" & vbNewLine &
                    " WHERE l.vencimiento BETWEEN ?desde AND ?hasta AND cuenta.madre_id IN (" & strIdsCuentas & ") AND l.sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ")" & vbNewLine
                If SucursalID > 0 Then
                    .CommandText &= " AND l.sucursal_id=?sucursal_id" & vbNewLine
                    .Parameters.AddWithValue("?sucursal_id", SucursalID)
                End If
                .CommandText &= " GROUP BY l.entidad_id" & vbNewLine &
                    " HAVING SUM(debe-haber)<>0" & vbNewLine
                .Parameters.AddWithValue("?desde", desde.Date)
                .Parameters.AddWithValue("?hasta", hasta.Date)

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)
                Dim saldos As New List(Of oLibroDiario) 'saldo de la fecha desde
                ' The subquery text itself is passed as the account list, and
                ' getSaldosCuentasEntidades pastes it into both of its IN clauses.
                saldos = getSaldosCuentasEntidades(desde, strIdsCuentas, SucursalID)
                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    If Fila("fechahora") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fechahora").ToString)
                    If Fila("observacion") IsNot DBNull.Value Then [Lib].v_observacion = CStr(Fila("observacion"))
                    ' A balance is moved onto the first movement with the same account and entity
                    ' and is then removed, so it is counted once. Because the movement query
                    ' groups by entity only, its cuenta_id comes from one of the entity's lines.
                    If saldos.Count > 0 Then
                        Dim ldList = saldos.Where(Function(tmp) tmp.cuenta_id = [Lib].cuenta_id And tmp.entidad_id = [Lib].entidad_id)
                        If ldList.Count > 0 Then
                            [Lib].SaldoAnte = ldList.First.SaldoAnte
                            saldos.Remove(ldList.First)
                        End If
                    End If
                    l.Add([Lib])
                Next
                If saldos.Count > 0 Then
                    l.AddRange(saldos)
                End If
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' Returns receivables per entity, voucher, instalment and due date within desde..hasta. It
    ''' then appends, per entity, a balance row dated one month before desde and a future-balance
    ''' row dated one month after hasta, so a list sorted by due date places them around the range.
    ''' </summary>
    Public Shared Function FillDeudoresGroupVencimiento(desde As Date, hasta As Date, Optional conciliados? As Boolean = Nothing, Optional strCuentas As String = "", Optional lstSucIds As List(Of Integer) = Nothing,
                        Optional ExcluirEntidadID As Integer = 0, Optional lstClienteCat As List(Of cliente_categoria) = Nothing) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)
                .Connection = ClsVariablesSesion.Instancia.getConn

                Dim campos = libro_diario.CAMPOS
                ' Amounts always go through spCotizar here, whatever the number of currencies.
                campos = campos.Replace("l.debe", "SUM(spCotizar(l.moneda_id,l.debe)) as debe")
                campos = campos.Replace("l.haber", "SUM(spCotizar(l.moneda_id,l.haber)) as haber")
                ' For each group, lists the distinct process ids as text. For example, two lines
                ' of process 8 and one of process 3 give both ids once. CargarFila and procesoIDS
                ' both receive this value.
                campos &= ", CAST(GROUP_CONCAT(DISTINCT l.proceso_id) AS CHAR) as group_concat_id "
                Dim strIdsCuentas = ""
                ' An empty strCuentas selects the parent accounts of the client CTA CTE payment
                ' forms. The same text is also handed to both balance queries below.
                If strCuentas = "" Then
                    strIdsCuentas = "SELECT madre_id FROM forma_pago fp join cuenta cu on cu.id=fp.cuenta_id WHERE aplicable LIKE 'CLIENTE%' AND tipo LIKE 'CTA CTE'"
                Else
                    strIdsCuentas = strCuentas
                End If
                .CommandText = "SELECT fechahora," & campos & ",madre_id,p.observacion FROM libro_diario l " & vbNewLine &
                    " JOIN moneda m on m.id=l.moneda_id" & vbNewLine &
                    " JOIN proceso as p ON p.id=l.proceso_id" & vbNewLine &
                    " JOIN cuenta cu ON l.cuenta_id=cu.id" & vbNewLine &
                    " JOIN entidad e ON e.id=l.entidad_id" & vbNewLine &
                    " JOIN cliente c ON e.id=c.entidad_id" & vbNewLine
                .CommandText &= " WHERE l.vencimiento BETWEEN ?desde AND ?hasta AND (cu.madre_id IN (" & strIdsCuentas & ") OR cu.id IN (" & strIdsCuentas & "))" &
                    " AND (l.moneda_id=cu.moneda_id OR m.moneda_base_id=cu.moneda_id)"
                If conciliados IsNot Nothing Then
                    .CommandText &= " AND l.conciliado=?conciliados" & vbNewLine
                    .Parameters.AddWithValue("?conciliados", conciliados)
                End If

                'SI NO IMPORTA EL SUCURSALID, ESTO QUE CON SUCURSAL DE SESION SE ARREGLA
                If lstSucIds IsNot Nothing AndAlso lstSucIds.Count > 0 Then
                    .CommandText &= " AND l.sucursal_id IN (" & ListaToString(lstSucIds) & ")" & vbNewLine
                Else
                    ' Without a branch list, only the session branch is used, and that branch is
                    ' written into lstSucIds.
                    .CommandText &= " AND l.sucursal_id=?sucursal_id"
                    .Parameters.AddWithValue("?sucursal_id", ClsVariablesSesion.Instancia.Sucursal.id)
                    ' The opening and future balances below take the same branch.
                    lstSucIds = New List(Of Integer) From {ClsVariablesSesion.Instancia.Sucursal.id}
                End If
                If ExcluirEntidadID > 0 Then
                    .CommandText &= " AND l.entidad_id<>?entidad_id"
                    .Parameters.AddWithValue("?entidad_id", ExcluirEntidadID)
                End If
                ' Entries with a positive id keep entities in those categories. An entry with id 0
                ' keeps entities with no category at all. The two conditions are joined with OR,
                ' so categories {4, 0} return category-4 clients plus uncategorized ones.
                If lstClienteCat IsNot Nothing AndAlso lstClienteCat.Any Then
                    Dim lstWhere As New List(Of String)
                    Dim ids = (From x In lstClienteCat Where x.id > 0 Select x.id).Distinct.ToList()
                    If ids.Any Then
                        lstWhere.Add("l.entidad_id IN (SELECT ccc.entidad_id FROM cliente_cliente_cat ccc WHERE ccc.cliente_categoria_id IN (" & String.Join(",", ids) & "))")
                    End If
                    If lstClienteCat.Exists(Function(x) x.id = 0) Then
                        'esto significa q se quiere saber lso clientes q no tienen una categoria
                        lstWhere.Add("NOT EXISTS (SELECT 1 FROM cliente_cliente_cat ccs WHERE ccs.entidad_id=l.entidad_id)")
                    End If
                    .CommandText &= " AND (" & String.Join(" OR ", lstWhere) & ") " & vbNewLine
                End If
                ' A group whose balance rounds to zero at two decimals is dropped. The HAVING
                ' clause repeats the amount expression instead of using the debe and haber
                ' aliases.
                .CommandText &= " GROUP BY l.entidad_id,l.comprobante,l.cuota,l.vencimiento" & vbNewLine
                If modEntities.ClsEnumerados.Instancia.lst_Moneda.Count > 1 Then
                    .CommandText &= " HAVING ROUND(SUM(spCotizar(l.moneda_id,l.debe)-spCotizar(l.moneda_id,l.haber)),2)<>0"
                Else
                    .CommandText &= " HAVING ROUND(SUM(l.debe-l.haber),2)<>0"
                End If

                .Parameters.AddWithValue("?desde", desde.Date)
                .Parameters.AddWithValue("?hasta", hasta.Date)

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)
                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    ' procesoIDS takes the same GROUP_CONCAT text, and DBNull becomes an empty
                    ' string.
                    If Fila("group_concat_id") IsNot DBNull.Value Then
                        [Lib].procesoIDS = CStr(Fila("group_concat_id"))
                    Else
                        [Lib].procesoIDS = String.Empty
                    End If
                    If Fila("fechahora") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fechahora").ToString)
                    If Fila("observacion") IsNot DBNull.Value Then [Lib].v_observacion = CStr(Fila("observacion"))
                    l.Add([Lib])
                Next

                'este tema de pedir la entidades es para saber si busco por categoria lo q tengo q hacer es traerrme _
                'una lista de empresas q tengan esa categoria, sino voy a pedir el saldo de TODAS las empresas SIN la categoria_id
                'aor ahora en vez de ser empresa_id ess entidad_id
                'ahora todvia no se optimizo, hay cosas q se repiten, me faltaria traerlo x unica vez los valores del cliente e ir mapeando cada objeto
                Dim lstEntIds As New List(Of Integer)
                ' Rebuilds the category filter as an explicit entity id list in memory, because
                ' the balance queries accept entity ids but not categories. Ids from both rules
                ' are merged, and duplicates are removed.
                If lstClienteCat IsNot Nothing AndAlso lstClienteCat.Any Then
                    Dim catIds = (From cc In lstClienteCat Where cc.id > 0).Select(Function(x) x.id).Distinct.ToList()
                    If catIds.Any Then
                        lstEntIds = (From x In cliente_cliente_cat.FillListByCategoriaIds(catIds, ClsVariablesSesion.Instancia.getConn)
                                     Select x.entidad_id).Distinct.ToList()
                    End If
                    If lstClienteCat.Exists(Function(x) x.id = 0) Then
                        'si no existe esto significa q nunca fue guardado el cliente en alguna categoria y eso esta BIEN
                        'se direcciona por c.entidad_id para distinguir la clulas de la entidad del cliente_cliente_cat
                        Using cmd2 As New MySqlCommand("SELECT c.entidad_id FROM cliente c WHERE NOT EXISTS (SELECT 1 FROM cliente_cliente_cat ccc WHERE ccc.entidad_id=c.entidad_id)", ClsVariablesSesion.Instancia.getConn)
                            Dim t As New DataTable
                            Using adp As New MySqlDataAdapter(cmd2)
                                adp.Fill(t)
                            End Using
                            lstEntIds.AddRange(From r In t.Rows.Cast(Of DataRow) Select CInt(r(0)))
                        End Using
                        'estan incluidos los que me van a llgar por la comparacion arriba y esta busq nueva, puede coincidir
                        lstEntIds = lstEntIds.Distinct.ToList
                    End If

                End If
                Dim BuscarPorCategorias = lstClienteCat IsNot Nothing AndAlso lstClienteCat.Any
                'al un cliente no estar categorizado, sino existe lstEntIds, no hay q buscar nada
                'ya q la lsita no puede ir vacia a la consulta ya q significaria q no se puso el filtro lstentidades
                Dim saldos As New List(Of oLibroDiario) 'saldo de la fecha desde
                Dim saldosfuturos As New List(Of oLibroDiario) 'saldo de la fecha desde
                ' With categories {4} and no client in category 4, lstEntIds stays empty, both
                ' balance lists stay empty, and only the instalment rows are returned.
                If Not BuscarPorCategorias OrElse lstEntIds.Count <> 0 Then
                    ' Opening balances cover lines due before desde, and future balances cover
                    ' lines due after hasta. Both use the same accounts, branches, entities and
                    ' reconciled filter as the main query, with Real left unset.
                    saldos = getSaldosCuentasEntidades(desde, strIdsCuentas, 0, conciliados,, 0, lstSucIds, lstEntIds)
                    saldosfuturos = getFuturosCuentasEntidades(hasta, strIdsCuentas, 0, conciliados,, lstSucIds, lstEntIds)
                End If

                For Each entlib In saldos
                    ' The excluded entity is left unconverted here, and the Where clause below
                    ' removes it, because the balance queries were not given ExcluirEntidadID.
                    If ExcluirEntidadID <> entlib.entidad_id Then
                        entlib.moneda_id = 1 '??? NO SE PORQ LO CARGUE ACA,
                        ' AddMonths clamps to the end of the month, so a desde on a 31st that
                        ' follows a 30-day month lands on the 30th.
                        entlib.vencimiento = desde.AddMonths(-1)
                        entlib.proceso_id = 0 'lo uso en el grid para ver si sigo cargando valores o si dos es un SALDO ANTERIOR y abro un subreporte y cargo todos los objetos q lo componen
                        ' The balance is turned into a one-sided line. A positive SaldoAnte
                        ' becomes debe, and a zero or negative one becomes haber. For example,
                        ' -250 gives haber 250 and debe 0.
                        If entlib.SaldoAnte > 0 Then
                            entlib.debe = entlib.SaldoAnte
                            entlib.haber = 0
                        Else
                            entlib.haber = Math.Abs(entlib.SaldoAnte)
                            entlib.debe = 0
                        End If
                    End If
                Next
                ' Balance rows, but the excluded entity's, are appended after all instalment rows;
                ' the dates set above decide their place once the list is sorted.
                l.AddRange(saldos.Where(Function(s) ExcluirEntidadID = 0 OrElse s.entidad_id <> ExcluirEntidadID))

                For Each entlib In saldosfuturos
                    If ExcluirEntidadID <> entlib.entidad_id Then
                        entlib.moneda_id = 1 '??? NO SE PORQ LO CARGUE ACA,
                        ' Future balances get the same one-sided conversion, with the due date
                        ' moved one month after hasta.
                        entlib.vencimiento = hasta.AddMonths(1)
                        entlib.proceso_id = 0 'lo uso en el grid para ver si sigo cargando valores o si dos es un SALDO ANTERIOR y abro un subreporte y cargo todos los objetos q lo componen
                        If entlib.SaldoAnte > 0 Then
                            entlib.debe = entlib.SaldoAnte
                            entlib.haber = 0
                        Else
                            entlib.haber = Math.Abs(entlib.SaldoAnte)
                            entlib.debe = 0
                        End If
                    End If
                Next
                l.AddRange(saldosfuturos.Where(Function(s) ExcluirEntidadID = 0 OrElse s.entidad_id <> ExcluirEntidadID))

                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' Sums current-account lines due before Fecha across the company's branches into one row.
    ''' Because there is no GROUP BY, the list always has exactly one element. If no line matches,
    ''' its sums are NULL, and CargarFila leaves those properties unset.
    ''' </summary>
    Public Shared Function getSaldosCtaCte(Fecha As Date, Optional conciliados As String = "AMBOS") As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)
                .Connection = ClsVariablesSesion.Instancia.getConn

                Dim campos = libro_diario.CAMPOS
                campos = campos.Replace("l.debe", "SUM(debe) as debe")
                campos = campos.Replace("l.haber", "SUM(haber) as haber")
                ' This account list takes every CTA CTE form, whatever its aplicable value, so
                ' client and supplier accounts are both included.
                Dim strIdsCuentas = "SELECT madre_id FROM forma_pago fp join cuenta cu on cu.id=fp.cuenta_id WHERE tipo LIKE 'CTA CTE'"
                .CommandText = "SELECT " & campos & " FROM libro_diario l" & vbNewLine &
                                " JOIN moneda m ON m.id=l.moneda_id" & vbNewLine &
                                " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                                " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine &
                                " WHERE l.sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ") " & vbNewLine &
                                "AND l.vencimiento < ?fecha AND c.madre_id IN (" & strIdsCuentas & ")" & vbNewLine
                ' "AMBOS" adds no filter, "SI" keeps reconciled lines, and any other value keeps
                ' unreconciled ones. All three comparisons ignore case.
                If conciliados <> "AMBOS" Then
                    .CommandText &= IIf(conciliados = "SI", " AND l.conciliado", " AND NOT l.conciliado") & vbNewLine
                End If
                .Parameters.AddWithValue("?fecha", Fecha.Date)

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)

                Dim saldos As New List(Of oLibroDiario) 'saldo de la fecha desde

                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    l.Add([Lib])
                Next
                Return l
            End With
        End Using
    End Function
    Public Shared Function getCtaCteXconcepto(Desde As Date, Hasta As Date, Optional conciliados As String = "AMBOS") As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)
                .Connection = ClsVariablesSesion.Instancia.getConn

                Dim campos = libro_diario.CAMPOS
                campos = campos.Replace("l.debe", "SUM(debe) as debe")
                campos = campos.Replace("l.haber", "SUM(haber) as haber")
                Dim strIdsCuentas = "SELECT madre_id FROM forma_pago fp join cuenta cu on cu.id=fp.cuenta_id WHERE tipo LIKE 'CTA CTE'"
                ' Sums current-account lines due in the range per process category. Each row's
                ' other columns come from one line of that category.
                .CommandText = "SELECT " & campos & ",proceso_cat_id FROM libro_diario l" & vbNewLine &
                                " JOIN moneda m ON m.id=l.moneda_id" & vbNewLine &
                                " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                                " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine &
                                " WHERE l.sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ") " & vbNewLine &
                                " AND l.vencimiento BETWEEN ?desde AND ?hasta AND c.madre_id IN (" & strIdsCuentas & ")" & vbNewLine
                If conciliados <> "AMBOS" Then
                    .CommandText &= IIf(conciliados = "SI", " AND l.conciliado", " AND NOT l.conciliado") & vbNewLine
                End If
                .CommandText &= " GROUP BY p.proceso_cat_id"
                .Parameters.AddWithValue("?desde", Desde.Date)
                .Parameters.AddWithValue("?hasta", Hasta.Date)

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)

                Dim saldos As New List(Of oLibroDiario) 'saldo de la fecha desde

                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    If Fila("proceso_cat_id") IsNot DBNull.Value Then [Lib].proceso_cat_id = CInt(Fila("proceso_cat_id"))
                    l.Add([Lib])
                Next
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' Returns client card-payment lines due in the range, one row per joined card payment. Lines
    ''' listed in banco_conciliacion with a banco_conciliado later than desde are left out.
    ''' soloLiquidados additionally requires the card payment to be marked conciliado.
    ''' </summary>
    Public Shared Function FillCuponesACobrar(desde As Date, hasta As Date, Optional soloLiquidados As Boolean = False) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)
                ' The same subquery is used twice, to match the card accounts themselves or their
                ' child accounts. The %...% pattern accepts CLIENTE anywhere in aplicable.
                Dim StrCtaTarj = " SELECT cuenta_id FROM forma_pago WHERE aplicable LIKE '%CLIENTE%' AND tipo='TARJETA'"
                .Connection = ClsVariablesSesion.Instancia.getConn
                .CommandText = "SELECT " & modEntities.libro_diario.CAMPOS & ", l.id, madre_id, p.fechahora, pt.cupon " & vbNewLine &
                                " FROM libro_diario l" & vbNewLine &
                                " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine &
                                " JOIN moneda m on m.id=l.moneda_id" & vbNewLine &
                                " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                                " JOIN pago pg ON pg.proceso_id=l.proceso_id" & vbNewLine &
                                " JOIN pago_tarjeta pt ON pt.pago_id=pg.id" & vbNewLine &
                                " WHERE l.sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ") AND l.vencimiento BETWEEN ?desde AND ?hasta AND (l.moneda_id=c.moneda_id OR m.moneda_base_id=c.moneda_id) " & vbNewLine &
                                " AND (l.cuenta_id IN (" & StrCtaTarj & ") OR c.madre_id IN (" & StrCtaTarj & "))" & " AND l.id NOT IN (SELECT libro_diario_id FROM banco_conciliacion b WHERE b.banco_conciliado>?desde)"
                If soloLiquidados Then
                    .CommandText &= " AND pt.conciliado"
                End If
                .Parameters.AddWithValue("?desde", desde)
                .Parameters.AddWithValue("?hasta", hasta)
                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)
                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    ' id and madre_id are read again after CargarFila, and fechahora and cupon are
                    ' copied from the extra columns this query selects.
                    If Fila("id") IsNot DBNull.Value Then [Lib].id = CInt(Fila("id"))
                    If Fila("madre_id") IsNot DBNull.Value Then [Lib].madre_id = CInt(Fila("madre_id"))
                    If Fila("fechahora") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fechahora").ToString)
                    If Fila("cupon") IsNot DBNull.Value Then [Lib].cupon = CInt(Fila("cupon"))
                    l.Add([Lib])
                Next
                Return l
            End With
        End Using
    End Function
    Private _cupon As Integer
    Public Property cupon As Integer
        Get
            Return _cupon
        End Get
        Set(value As Integer)
            _cupon = value
        End Set
    End Property
    ''' <summary>
    ''' Returns fixed Spanish month names, whatever the current culture, based on the month of the
    ''' inherited vencimiento.
    ''' </summary>
    Public ReadOnly Property v_VencimientoMes() As String
        Get
            Select Case vencimiento.Month
                Case 1
                    Return "Enero"
                Case 2
                    Return "Febrero"
                Case 3
                    Return "Marzo"
                Case 4
                    Return "Abril"
                Case 5
                    Return "Mayo"
                Case 6
                    Return "Junio"
                Case 7
                    Return "Julio"
                Case 8
                    Return "Agosto"
                Case 9
                    Return "Septiembre"
                Case 10
                    Return "Octubre"
                Case 11
                    Return "Noviembre"
                Case 12
                    Return "Diciembre"
                Case Else
                    Return ""
            End Select
        End Get
    End Property
    Public ReadOnly Property v_FechaCorta As String
        Get
            ' Uses the current culture's short date format. When Fecha was never filled, the
            ' result shows Date's default value.
            Return Fecha.ToShortDateString

        End Get
    End Property
    ''' <summary>
    ''' Returns client card lines whose card payment has not yet appeared in any
    ''' tarjeta_liquidacion_linea, dated by process time and ordered by it. The tarjeta join keeps
    ''' only lines on the account of the card actually used, and GROUP BY l.id collapses join
    ''' duplicates.
    ''' </summary>
    Public Shared Function FillCuponesPendientesLiq(desde As Date, hasta As Date) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)
                Dim StrCtaTarj = "SELECT cuenta_id FROM forma_pago WHERE aplicable LIKE '%CLIENTE%' AND tipo='TARJETA'"
                .Connection = ClsVariablesSesion.Instancia.getConn
                .CommandText = "SELECT " & modEntities.libro_diario.CAMPOS & ", l.id, madre_id, p.fechahora, pt.cupon, pt.lote " & vbNewLine &
                                "FROM libro_diario l" & vbNewLine &
                                " JOIN proceso p ON p.id=l.proceso_id" & vbNewLine &
                                " JOIN moneda m on m.id=l.moneda_id" & vbNewLine &
                                " JOIN cuenta c ON c.id=l.cuenta_id" & vbNewLine &
                                " JOIN pago pg ON pg.proceso_id=l.proceso_id" & vbNewLine &
                                " JOIN pago_tarjeta pt ON pt.pago_id=pg.id" & vbNewLine &
                                " JOIN tarjeta_cobro tc ON tc.id=pt.pago_tarjeta_id" & vbNewLine &
                                " JOIN tarjeta t ON t.id=tc.tarjeta_id AND t.cuenta_id=l.cuenta_id " & vbNewLine &
                                " WHERE l.sucursal_id IN (" & modEntities.ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ") AND p.fechahora BETWEEN ?desde AND ?hasta AND (l.moneda_id=c.moneda_id OR m.moneda_base_id=c.moneda_id) " & vbNewLine &
                                " AND c.madre_id IN (" & StrCtaTarj & ")" & vbNewLine &
                                " AND pt.id NOT IN (SELECT pago_tarjeta_id FROM tarjeta_liquidacion_linea)" & vbNewLine &
                                " GROUP BY l.id " & vbNewLine &
                                " ORDER BY p.fechahora"
                ' Unlike FillCuponesACobrar, this query filters on p.fechahora, with bounds that
                ' come from FechaHoraDesdeInicio and FechaHoraHastaFin.
                .Parameters.AddWithValue("?desde", FechaHoraDesdeInicio(desde))
                .Parameters.AddWithValue("?hasta", FechaHoraHastaFin(hasta))
                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)
                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    If Fila("id") IsNot DBNull.Value Then [Lib].id = CInt(Fila("id"))
                    If Fila("madre_id") IsNot DBNull.Value Then [Lib].madre_id = CInt(Fila("madre_id"))
                    If Fila("fechahora") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fechahora").ToString)
                    If Fila("cupon") IsNot DBNull.Value Then [Lib].cupon = CInt(Fila("cupon"))
                    If Fila("lote") IsNot DBNull.Value Then [Lib].lote = CInt(Fila("lote"))
                    l.Add([Lib])
                Next
                Return l
            End With
        End Using
    End Function
    Private _lote As Integer
    Public Property lote As Integer
        Get
            Return _lote
        End Get
        Set(value As Integer)
            _lote = value
        End Set
    End Property
    Public ReadOnly Property v_LoteCupon As String
        Get
            ' Joins the two numbers with a slash. For example, lote 12 and cupon 345 give
            ' "12/345", and unset values give "0/0".
            Return lote & "/" & cupon
        End Get
    End Property
    ''' <summary>
    ''' Returns every ungrouped line due in the range on card accounts, on cupon and liquidation
    ''' perception accounts, and on card-expense accounts, within the company's branches.
    ''' </summary>
    Public Shared Function FillLiquidacionesTarjetas(desde As Date, hasta As Date, Optional tarjeta_id As Integer = 0) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)
                .Connection = ClsVariablesSesion.Instancia.getConn

                Dim campos = libro_diario.CAMPOS
                Dim strIdsCuentas = "SELECT cuenta_id FROM tarjeta"
                ' The ?tarjeta_id parameter sits inside subquery text that is pasted into the main
                ' query, so it binds just like a parameter in the outer SQL.
                If tarjeta_id > 0 Then
                    strIdsCuentas &= " WHERE id=?tarjeta_id"
                    .Parameters.AddWithValue("?tarjeta_id", tarjeta_id)
                End If
                Dim strIdsGastosTarjetas = "SELECT cuenta_id FROM gasto_tipo WHERE pertenece='GASTOS TARJETA'"
                Dim strIdsPercepLiquidacionTarj = "SELECT cuenta_id FROM tarjeta_percepcion WHERE tipo LIKE '%LIQUIDACION%'"
                Dim strIdsPercepCuponTarj = "SELECT cuenta_id FROM tarjeta_percepcion WHERE tipo LIKE '%CUPON%'"
                .CommandText = "SELECT fechahora," & campos & ",madre_id FROM libro_diario l " & vbNewLine &
                    " JOIN proceso as p ON p.id=l.proceso_id" & vbNewLine &
                    " JOIN cuenta ON l.cuenta_id= cuenta.id" & vbNewLine &
                    " WHERE vencimiento BETWEEN ?desde AND ?hasta " & vbNewLine &
                    " AND l.sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ")" & vbNewLine &
                    " AND (l.cuenta_id IN (" & strIdsCuentas & ") OR l.cuenta_id IN (" & strIdsPercepCuponTarj & ") OR l.cuenta_id IN (" & strIdsPercepLiquidacionTarj & ")  OR l.cuenta_id IN (" & strIdsGastosTarjetas & ")) " & vbNewLine
                .Parameters.AddWithValue("?desde", desde.Date)
                .Parameters.AddWithValue("?hasta", hasta.Date)

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)

                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    If Fila("fechahora") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fechahora").ToString)
                    l.Add([Lib])
                Next
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' Returns one client's individual current-account lines due in the range. The localidad join
    ''' drops entities without a matching localidad, and a given provincia restricts the result to
    ''' localities in it.
    ''' </summary>
    Public Shared Function FillEstadoCuentaCliente(desde As Date, hasta As Date, cliente_id As Integer, Optional Provincia As provincia = Nothing) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)
                .Connection = ClsVariablesSesion.Instancia.getConn

                Dim campos = libro_diario.CAMPOS
                .CommandText = "SELECT fechahora," & campos & ",madre_id FROM libro_diario l " & vbNewLine &
                    " JOIN proceso as p ON p.id=l.proceso_id" & vbNewLine &
                    " JOIN cuenta ON l.cuenta_id= cuenta.id" & vbNewLine &
                    " JOIN entidad e ON e.id=l.entidad_id" & vbNewLine &
                    " JOIN localidad lo ON lo.id=e.localidad_id" & vbNewLine &
                    " JOIN cliente c ON e.id=c.entidad_id" & vbNewLine &
                    " WHERE vencimiento BETWEEN ?desde AND ?hasta AND cuenta.madre_id IN (SELECT madre_id FROM forma_pago fp join cuenta cu on cu.id=fp.cuenta_id WHERE tipo LIKE 'CTA CTE')" & vbNewLine &
                    " AND l.entidad_id=?cliente_id AND l.sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ")" & vbNewLine
                If Provincia IsNot Nothing Then
                    .CommandText &= " AND lo.provincia_id=?provincia_id"
                    .Parameters.AddWithValue("?provincia_id", Provincia.id)
                End If
                .Parameters.AddWithValue("?desde", desde.Date)
                .Parameters.AddWithValue("?hasta", hasta.Date)
                .Parameters.AddWithValue("?cliente_id", cliente_id)

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)

                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    If Fila("id") IsNot DBNull.Value Then [Lib].id = CInt(Fila("id"))
                    If Fila("fechahora") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fechahora").ToString)
                    l.Add([Lib])
                Next
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' Works like FillEstadoCuentaCliente, except that lines of a process with a recibo are dated
    ''' and filtered by the receipt's timestamp instead of the due date. Only lines in the account's
    ''' own currency are included.
    ''' </summary>
    Public Shared Function FillByEstadoCuentaCliente(desde As Date, hasta As Date, cliente_id As Integer, Optional Provincia As provincia = Nothing) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)
                .Connection = ClsVariablesSesion.Instancia.getConn

                Dim campos = libro_diario.CAMPOS
                ' The same IF expression replaces vencimiento in the selected columns and in the
                ' WHERE clause. A receipt line due after hasta but received within the range is
                ' therefore included and shows the receipt time.
                campos = campos.Replace("l.vencimiento", "IF(NOT ISNULL(r.id),r.fechahora,l.vencimiento) as vencimiento")
                .CommandText = "SELECT p.fechahora," & campos & ",madre_id FROM libro_diario l " & vbNewLine &
                    " JOIN proceso as p ON p.id=l.proceso_id" & vbNewLine &
                    " LEFT JOIN recibo r on r.proceso_id=l.proceso_id" & vbNewLine &
                    " JOIN cuenta ON l.cuenta_id= cuenta.id" & vbNewLine &
                    " JOIN entidad e ON e.id=l.entidad_id" & vbNewLine &
                    " JOIN localidad lo ON lo.id=e.localidad_id" & vbNewLine &
                    " JOIN cliente c ON e.id=c.entidad_id" & vbNewLine &
                    " WHERE IF(NOT ISNULL(r.id),r.fechahora,l.vencimiento) BETWEEN ?desde AND ?hasta AND cuenta.madre_id IN (SELECT madre_id FROM forma_pago fp join cuenta cu on cu.id=fp.cuenta_id WHERE tipo LIKE 'CTA CTE')" & vbNewLine &
                    " AND l.entidad_id=?cliente_id AND l.sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ") AND l.moneda_id=cuenta.moneda_id" & vbNewLine
                If Provincia IsNot Nothing Then
                    .CommandText &= " AND lo.provincia_id=?provincia_id"
                    .Parameters.AddWithValue("?provincia_id", Provincia.id)
                End If
                .Parameters.AddWithValue("?desde", modFunciones.FechaHoraDesdeInicio(desde.Date))
                .Parameters.AddWithValue("?hasta", modFunciones.FechaHoraHastaFin(hasta.Date))
                .Parameters.AddWithValue("?cliente_id", cliente_id)

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)

                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    If Fila("id") IsNot DBNull.Value Then [Lib].id = CInt(Fila("id"))
                    If Fila("fechahora") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fechahora").ToString)
                    l.Add([Lib])
                Next
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' Returns a single summed row of the client's current-account lines dated before the start of
    ''' desde, using the same receipt-or-due-date rule. Because there is no GROUP BY, exactly one
    ''' row comes back even when nothing matches.
    ''' </summary>
    Public Shared Function FillSaldoEstadoCuentaCliente(desde As Date, cliente_id As Integer, Optional Provincia As provincia = Nothing) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)
                .Connection = ClsVariablesSesion.Instancia.getConn

                Dim campos = libro_diario.CAMPOS
                campos = campos.Replace("l.debe", "SUM(l.debe) as debe")
                campos = campos.Replace("l.haber", "SUM(l.haber) as haber")
                .CommandText = "SELECT p.fechahora," & campos & ",madre_id FROM libro_diario l " & vbNewLine &
                    " JOIN proceso as p ON p.id=l.proceso_id" & vbNewLine &
                    " LEFT JOIN recibo r on r.proceso_id=l.proceso_id" & vbNewLine &
                    " JOIN cuenta ON l.cuenta_id= cuenta.id" & vbNewLine &
                    " JOIN entidad e ON e.id=l.entidad_id" & vbNewLine &
                    " JOIN localidad lo ON lo.id=e.localidad_id" & vbNewLine &
                    " JOIN cliente c ON e.id=c.entidad_id" & vbNewLine &
                    " WHERE IF(NOT ISNULL(r.id),r.fechahora,l.vencimiento) < ?desde AND cuenta.madre_id IN (SELECT madre_id FROM forma_pago fp join cuenta cu on cu.id=fp.cuenta_id WHERE tipo LIKE 'CTA CTE')" & vbNewLine &
                    " AND l.entidad_id=?cliente_id AND l.sucursal_id IN (" & ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ") AND l.moneda_id=cuenta.moneda_id" & vbNewLine
                If Provincia IsNot Nothing Then
                    .CommandText &= " AND lo.provincia_id=?provincia_id"
                    .Parameters.AddWithValue("?provincia_id", Provincia.id)
                End If
                .Parameters.AddWithValue("?desde", modFunciones.FechaHoraDesdeInicio(desde.Date))
                .Parameters.AddWithValue("?cliente_id", cliente_id)

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)

                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    If Fila("id") IsNot DBNull.Value Then [Lib].id = CInt(Fila("id"))
                    If Fila("fechahora") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fechahora").ToString)
                    l.Add([Lib])
                Next
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' The supplier counterpart of FillDeudores. It sums per entity the lines of supplier entities
    ''' due in the range and merges in opening balances with the same conciliados and Real filters.
    ''' </summary>
    Public Shared Function FillAcreedores(desde As Date, hasta As Date, Optional conciliados As Boolean? = Nothing, Optional Real? As Boolean = Nothing) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)
                ' This fixed id is pasted into both the parent-account and the account-id
                ' conditions, and it is also passed to getSaldosCuentasEntidades.
                Dim strIdsCuentas = "21100000"
                .Connection = ClsVariablesSesion.Instancia.getConn
                Dim campos = libro_diario.CAMPOS
                campos = campos.Replace("l.debe", "SUM(debe) as debe")
                campos = campos.Replace("l.haber", "SUM(haber) as haber")
                .CommandText = "SELECT fechahora," & campos & ",madre_id,p.observacion FROM libro_diario l " & vbNewLine &
                    " JOIN proceso as p ON p.id=l.proceso_id" & vbNewLine &
                    " JOIN cuenta ON l.cuenta_id= cuenta.id" & vbNewLine &
                    " JOIN entidad e ON e.id=l.entidad_id" & vbNewLine &
                    " JOIN proveedor prov ON e.id=prov.entidad_id" & vbNewLine &
                    " WHERE l.vencimiento BETWEEN ?desde AND ?hasta AND (cuenta.madre_id IN (" & strIdsCuentas & ") OR cuenta.id IN (" & strIdsCuentas & ")) AND l.sucursal_id IN (" & modEntities.ClsVariablesSesion.Instancia.Empresa.StringIdsSucursales & ")" & vbNewLine
                If conciliados IsNot Nothing Then
                    .CommandText &= " AND l.conciliado=?conciliados" & vbNewLine
                    .Parameters.AddWithValue("?conciliados", conciliados)
                End If
                If Real IsNot Nothing Then
                    .CommandText &= " AND l.reg_real=?Real" & vbNewLine
                    .Parameters.AddWithValue("?Real", Real)
                End If
                ' An entity whose lines in the range net to zero is dropped here, but its opening
                ' balance can still be appended below.
                .CommandText &= " GROUP BY l.entidad_id" & vbNewLine &
                    " HAVING SUM(debe-haber)<>0"
                .Parameters.AddWithValue("?desde", desde.Date)
                .Parameters.AddWithValue("?hasta", hasta.Date)

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)
                Dim saldos As New List(Of oLibroDiario) 'saldo de la fecha desde
                saldos = getSaldosCuentasEntidades(desde, strIdsCuentas, 0, conciliados, Real)
                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    If Fila("fechahora") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fechahora").ToString)
                    If Fila("observacion") IsNot DBNull.Value Then [Lib].v_observacion = CStr(Fila("observacion"))
                    If saldos.Count > 0 Then
                        Dim ldList = saldos.Where(Function(tmp) tmp.cuenta_id = [Lib].cuenta_id And tmp.entidad_id = [Lib].entidad_id)
                        If ldList.Count > 0 Then
                            [Lib].SaldoAnte = ldList.First.SaldoAnte
                            saldos.Remove(ldList.First)
                        End If
                    End If
                    l.Add([Lib])
                Next
                If saldos.Count > 0 Then
                    l.AddRange(saldos)
                End If
                Return l
            End With
        End Using
    End Function
    ''' <summary>
    ''' Returns the individual lines due in the range on the accounts listed in the
    ''' CUENTA_ANTICIPO_PERSONAL parameter, optionally for one entity. Each entity's opening balance
    ''' is placed right after its first movement.
    ''' </summary>
    Public Shared Function FillRetirosPersonales(desde As Date, hasta As Date, Optional entidad_id As Integer = 0) As List(Of oLibroDiario)
        Using cmd As New MySqlCommand
            With cmd
                Dim l As New List(Of oLibroDiario)
                .Connection = ClsVariablesSesion.Instancia.getConn

                Dim campos = libro_diario.CAMPOS
                ' The parameter's value is pasted into IN (...) as it is, so it must be an id or a
                ' comma list of ids.
                Dim strIdsCuentas = modEntities.parametro.GetValor("CUENTA_ANTICIPO_PERSONAL")
                .CommandText = "SELECT fechahora," & campos & ",madre_id, p.observacion FROM libro_diario l " & vbNewLine &
                    " JOIN proceso as p ON p.id=l.proceso_id" & vbNewLine &
                    " JOIN cuenta ON l.cuenta_id= cuenta.id" & vbNewLine &
                    " JOIN entidad e ON e.id=l.entidad_id" & vbNewLine &
                    " WHERE l.vencimiento BETWEEN ?desde AND ?hasta AND cuenta.id IN (" & strIdsCuentas & ")" & vbNewLine
                If entidad_id > 0 Then .CommandText &= " AND l.entidad_id=?entidad_id" & vbNewLine

                .Parameters.AddWithValue("?desde", desde.Date)
                .Parameters.AddWithValue("?hasta", hasta.Date)
                ' ?entidad_id is always bound, but the SQL refers to it only when entidad_id is
                ' positive.
                .Parameters.AddWithValue("?entidad_id", entidad_id)

                Dim adapter As New MySqlDataAdapter(cmd)
                Dim fill As New DataTable
                adapter.Fill(fill)
                Dim saldos As New List(Of oLibroDiario) 'saldo de la fecha desde
                ' The same entidad_id limits the opening balances, and a value of 0 means all
                ' entities.
                saldos = getSaldosCuentasEntidades(desde, strIdsCuentas, 0, , , entidad_id)
                For Each Fila As DataRow In fill.Rows
                    Dim [Lib] = New oLibroDiario
                    CargarFila(Fila, [Lib])
                    If Fila("fechahora") IsNot DBNull.Value Then [Lib].Fecha = Date.Parse(Fila("fechahora").ToString)
                    If Fila("observacion") IsNot DBNull.Value Then [Lib].v_observacion = CStr(Fila("observacion"))
                    l.Add([Lib])
                    ' The first movement of each account and entity is followed by its balance
                    ' row, which has saldo copied from SaldoAnte. For example, movements m1 and m2
                    ' with balance b give m1, b, m2. Balances without movements are appended at
                    ' the end.
                    If saldos.Count > 0 Then
                        Dim ldList = saldos.Where(Function(tmp) tmp.cuenta_id = [Lib].cuenta_id And tmp.entidad_id = [Lib].entidad_id)
                        If ldList.Count > 0 Then
                            ldList.First.saldo = ldList.First.SaldoAnte
                            l.Add(ldList.First)
                            saldos.Remove(ldList.First)
                        End If
                    End If
                Next
                If saldos.Count > 0 Then
                    l.AddRange(saldos)
                End If
                Return l
            End With
        End Using
    End Function
End Class
