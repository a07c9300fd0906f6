' Builds the rows of a VAT book report. It loads the VAT book lines for a date range and the
' journal entries they point to. It then loads every source document tied to those entries'
' process ids (invoices, card settlements, expenses, bank expenses, currency operations, payments
' with withholdings and processes) and links them in memory. getSource turns each journal entry
' into a report row: getObjeto resolves its source document once, and per-type helpers derive the
' voucher, entity, tax id, net and exempt amounts. The nested Neto class computes net and tax per
' rate for each document type. BuscarLibroIvaReporte, or CargarOtrosDatos, must run before
' getSource, esNeto or esExento, because those read the lists it fills.
Option Compare Text
Option Strict Off
Imports modEntities
Imports MySql.Data.MySqlClient

Public Class ClsLibroIva
    Inherits ClsMain

    ''' <summary>
    ''' Holds one net/tax row per process and rate, carrying the bank branch, card, account, tax
    ''' label, due date, voucher, entity and tax id beside the two amounts. Its shared functions use
    ''' only their arguments, never an instance.
    ''' </summary>
    Public Class Neto
        Public Property proceso_id As Integer
        Public Property banco_sucursal_id As Integer
        Public Property tarjeta_id As Integer
        Public Property porcentaje As Decimal
        Public Property cuenta_id As Integer
        Public Property cuenta_descripcion As String
        Public Property impuesto_descripcion As String
        Public Property vencimiento As Date
        Public Property comprobante As String
        Public Property entidad As String
        Public Property cuil As String
        Public Property neto As Decimal
        Public Property impuesto As Decimal
        ''' <summary>
        ''' Each parameter shadows the property of the same name, which is why every assignment goes
        ''' through Me.
        ''' </summary>
        Public Sub New(ByVal proceso_id As Integer, ByVal banco_sucursal_id As Integer, ByVal tarjeta_id As Integer, ByVal porcentaje As Decimal, ByVal cuenta_id As Integer, ByVal cuenta_descripcion As String, ByVal impuesto_descripcion As String, ByVal vencimiento As Date, ByVal comprobante As String, ByVal entidad As String, ByVal cuil As String, ByVal neto As Decimal, ByVal impuesto As Decimal)
            Me.proceso_id = proceso_id
            Me.banco_sucursal_id = banco_sucursal_id
            Me.tarjeta_id = tarjeta_id
            Me.porcentaje = porcentaje
            Me.cuenta_id = cuenta_id
            Me.cuenta_descripcion = cuenta_descripcion
            Me.impuesto_descripcion = impuesto_descripcion
            Me.vencimiento = vencimiento
            Me.comprobante = comprobante
            Me.entidad = entidad
            Me.cuil = cuil
            Me.neto = neto
            Me.impuesto = impuesto
        End Sub

        ''' <summary>
        ''' Dispatches on the exact runtime type, because GetType is compared for equality, so a
        ''' subclass of a listed entity falls to Case Else and yields 0. A Nothing argument fails at
        ''' GetType. grupo and impuesto matter only to the invoice overload; the other four
        ''' overloads take just the rate.
        ''' </summary>
        Public Shared Function CalcularNeto(obj As Object, porcentaje As Decimal, grupo As String, impuesto As modEntities.impuesto) As Decimal
            Select Case obj.GetType
                Case GetType(modEntities.factura)
                    Return CalcularNeto(CType(obj, modEntities.factura), porcentaje, grupo, impuesto)
                Case GetType(modEntities.tarjeta_liquidacion)
                    Return CalcularNeto(CType(obj, modEntities.tarjeta_liquidacion), porcentaje)
                Case GetType(modEntities.gasto)
                    Return CalcularNeto(CType(obj, modEntities.gasto), porcentaje)
                Case GetType(modEntities.operacion_moneda)
                    Return CalcularNeto(CType(obj, modEntities.operacion_moneda), porcentaje)
                Case GetType(modEntities.banco_gasto)
                    Return CalcularNeto(CType(obj, modEntities.banco_gasto), porcentaje)
                Case Else
                    Return 0
            End Select
        End Function
        ''' <summary>
        ''' Tax counterpart of the dispatcher above, with the same exact-type rule and 0 for
        ''' unlisted types; only invoices receive the impuesto record.
        ''' </summary>
        Public Shared Function CalcularImpuesto(obj As Object, porcentaje As Decimal, impuesto As modEntities.impuesto) As Decimal
            Select Case obj.GetType
                Case GetType(modEntities.factura)
                    Return CalcularImpuesto(CType(obj, modEntities.factura), porcentaje, impuesto)
                Case GetType(modEntities.tarjeta_liquidacion)
                    Return CalcularImpuesto(CType(obj, modEntities.tarjeta_liquidacion), porcentaje)
                Case GetType(modEntities.gasto)
                    Return CalcularImpuesto(CType(obj, modEntities.gasto), porcentaje)
                Case GetType(modEntities.operacion_moneda)
                    Return CalcularImpuesto(CType(obj, modEntities.operacion_moneda), porcentaje)
                Case GetType(modEntities.banco_gasto)
                    Return CalcularImpuesto(CType(obj, modEntities.banco_gasto), porcentaje)
                Case Else
                    Return 0
            End Select
        End Function

        ''' <summary>
        ''' Net is counted only for a CREDITO tax in the IVA or SUNTUARIO group; any other
        ''' combination returns the Decimal default of 0. Example: invoice lines at iva 21 with
        ''' gross subtotals 100 and 50 plus a line at 10.5 for 30 give 150 for rate 21.
        ''' </summary>
        Public Shared Function CalcularNeto(f As modEntities.factura, porcentaje As Decimal, grupo As String, impuesto As modEntities.impuesto) As Decimal
            Dim totalNeto As Decimal
            ' With Option Compare Text these string tests ignore case, so "credito" also matches.
            If impuesto.tipo = "CREDITO" AndAlso (grupo = "IVA" Or grupo = "SUNTUARIO") Then
                totalNeto = f.lst_FacturaLinea.FindAll(Function(x) x.iva = porcentaje).Sum(Function(x) x.v_SubtotalBruto)
            End If
            Return totalNeto
        End Function

        ''' <summary>
        ''' A cancelled operation contributes nothing. Otherwise the net is taken out of the peso
        ''' payment by dividing away both VAT and the luxury surcharge.
        ''' </summary>
        Public Shared Function CalcularNeto(om As modEntities.operacion_moneda, porcentaje As Decimal) As Decimal
            If om.vAnulada Then
                Return 0
            End If
            Dim lstOML = om.lstOperacionMonedaLinea.FindAll(Function(x) x.Operacion_moneda.iva = porcentaje)
            ' Example: vPagosPesos 1210 with iva 21 and suntuario 0 gives 1210 * 100 / 121 = 1000.
            ' Each matching line adds the full operation-level amount, so two matching lines add
            ' it twice.
            Return lstOML.Sum(Function(x) x.Operacion_moneda.vPagosPesos * 100 / (100 + x.Operacion_moneda.iva + x.Operacion_moneda.suntuario))
        End Function

        ''' <summary>
        ''' Works back from the charged tax amounts to the net they were computed on. lstImpCredito
        ''' holds the catalog taxes whose rate equals porcentaje. It selects the settlement charges
        ''' posted to one of those taxes' accounts, plus extra charges carrying a CREDITO tax at
        ''' that rate.
        ''' </summary>
        Public Shared Function CalcularNeto(t As tarjeta_liquidacion, porcentaje As Decimal) As Decimal
            Dim lstImpCredito = ClsEnumerados.Instancia.lst_impuesto.FindAll(Function(x) x.valor = porcentaje).ToList

            Dim t_gastos_ = t.lst_TarjetaLiquidacionGastos.FindAll(Function(x) lstImpCredito.Exists(Function(i) i.cuenta_id = x.Tarjeta_percepcion.cuenta_id))
            Dim t_gastoExtra_ = t.lst_TarjetaLiquidacionGastosExtra.FindAll(Function(x) x.impuesto_id > 0).FindAll(Function(x) x.Impuesto.valor = porcentaje And x.Impuesto.tipo = "CREDITO")

            Dim t_gastos As Decimal
            For Each g In t_gastos_
                Dim impuesto = ClsEnumerados.Instancia.lst_impuesto.Find(Function(x) x.cuenta_id = g.Tarjeta_percepcion.cuenta_id And {"IVA", "SUNTUARIO"}.Contains(x.grupo))
                If impuesto IsNot Nothing Then
                    t_gastos += g.importe * 100 / impuesto.valor
                End If
            Next
            ' The divisor is the rate parsed from the account description once the words IVA,
            ' CREDITO, FISCAL and the percent sign are removed (Replace is case-sensitive).
            ' Example: an account described as "IVA 21%" leaves " 21", so a charge of 210 gives
            ' 210 * 100 / 21 = 1000. Comparing id with Nothing excludes records whose id is the
            ' default value, 0 for a numeric id.
            Dim t_gastosSum = t_gastos_.FindAll(Function(x) x.id <> Nothing).Sum(Function(x) x.importe * 100 / CDec(x.Tarjeta_percepcion.Cuenta.descripcion.Replace("IVA", "").Replace("CREDITO", "").Replace("%", "").Replace("FISCAL", "")))
            ' Extra charges carry their own tax record, so the rate comes from it directly.
            ' Example: importe 21 at valor 21 gives a net of 100.
            Dim t_gastosExtraSum = t_gastoExtra_.FindAll(Function(x) x.id <> Nothing).Sum(Function(x) x.importe * 100 / x.Impuesto.valor)

            Return t_gastosSum + t_gastosExtraSum
        End Function

        ''' <summary>
        ''' Lines flagged v_tieneIva already know their pre-tax amount. Other lines linked to a tax
        ''' at this rate are tax amounts themselves, so their net is worked back from them. Example:
        ''' a non-VAT line of 10.5 on a 10.5 tax gives 100.
        ''' </summary>
        Public Shared Function CalcularNeto(g As modEntities.gasto, porcentaje As Decimal) As Decimal
            Dim g_gastos = g.lst_GastoLinea.FindAll(Function(x) x.v_tieneIva).FindAll(Function(x) x.iva = porcentaje).Sum(Function(x) x.vImporteSinIva)
            Dim g_gastosExtra = g.lst_GastoLinea.FindAll(Function(x) Not x.v_tieneIva).FindAll(Function(x) x.Impuesto.valor = porcentaje).Sum(Function(x) x.importe * 100 / x.Impuesto.valor)
            Return g_gastos + g_gastosExtra
        End Function
        ''' <summary>
        ''' Two sets of bank expense lines are added. The first is lines with their own tax at this
        ''' rate. The second is lines whose expense type posts to the account of the first catalog
        ''' tax at this rate with a non-default id. Both sets are divided by the line's tax rate, as
        ''' in 21 * 100 / 21 = 100.
        ''' </summary>
        Public Shared Function CalcularNeto(B As modEntities.banco_gasto, porcentaje As Decimal) As Decimal
            Dim lstImpCredito = ClsEnumerados.Instancia.lst_impuesto.FindAll(Function(x) x.valor = porcentaje).ToList
            Dim lstGastosExtra = B.lstBancoGastoLinea.FindAll(Function(x) x.impuesto_id > 0 AndAlso x.Impuesto.valor = porcentaje).Sum(Function(x) x.importe * 100 / x.Impuesto.valor)
            Dim lstGastos = B.lstBancoGastoLinea.FindAll(Function(x) x.gasto_tipo_id > 0 AndAlso x.Gasto_tipo.cuenta_id = lstImpCredito.Find(Function(i) i.id <> Nothing).cuenta_id).Sum(Function(x) x.importe * 100 / x.Impuesto.valor)
            Return lstGastosExtra + lstGastos
        End Function

        ''' <summary>
        ''' Returns credit VAT from the invoice lines at this rate plus the invoice-level tax rows
        ''' for this exact tax id. Those rows are negated when the tax is DEBITO and added as-is
        ''' otherwise, including for CREDITO. Example: a CREDITO tax on a line with VAT 210, bonus
        ''' 10 and interest VAT 5, plus a tax row of 30, gives 235; a DEBITO tax with rows 50 and 30
        ''' gives -80.
        ''' </summary>
        Public Shared Function CalcularImpuesto(f As modEntities.factura, porcentaje As Decimal, impuesto As modEntities.impuesto) As Decimal
            Dim impCredito As Decimal
            If impuesto.tipo = "CREDITO" Then
                impCredito = f.lst_FacturaLinea.FindAll(Function(x) x.iva = porcentaje).Sum(Function(x) x.v_montoIvaPeso - x.v_iva_bonificacion + x.vMontoIvaInteresPeso)
            End If
            Dim impDebito As Decimal
            If impuesto.tipo = "DEBITO" Then
                impDebito = f.lst_FacturaImpuesto.FindAll(Function(x) x.impuesto_id = impuesto.id).Sum(Function(x) x.importe) * (-1)
            Else
                impDebito = f.lst_FacturaImpuesto.FindAll(Function(x) x.impuesto_id = impuesto.id).Sum(Function(x) x.importe)
            End If
            Return impCredito + impDebito
        End Function

        ''' <summary>
        ''' Applies the rate to the same net that CalcularNeto derives for currency operations.
        ''' Example: 1210 at 21% with no surcharge gives 1000 * 0.21 = 210.
        ''' </summary>
        Public Shared Function CalcularImpuesto(om As modEntities.operacion_moneda, porcentaje As Decimal) As Decimal
            If om.vAnulada Then
                Return 0
            End If
            Dim lstOML = om.lstOperacionMonedaLinea.FindAll(Function(x) x.Operacion_moneda.iva = porcentaje)
            Return lstOML.Sum(Function(x) x.Operacion_moneda.vPagosPesos * 100 / (100 + x.Operacion_moneda.iva + x.Operacion_moneda.suntuario) * (x.Operacion_moneda.iva / 100))
        End Function

        ''' <summary>
        ''' Sums the amounts of three sets. The first is settlement charges on a catalog account for
        ''' this rate. The second is extra charges with a CREDITO tax at this rate. The third is
        ''' extra charges whose expense type posts to a catalog account for this rate. An extra
        ''' charge meeting both extra-charge conditions is added in both sums. Records with a
        ''' default id are left out of every sum.
        ''' </summary>
        Public Shared Function CalcularImpuesto(t As tarjeta_liquidacion, porcentaje As Decimal) As Decimal
            Dim lstImpCredito = ClsEnumerados.Instancia.lst_impuesto.FindAll(Function(x) x.valor = porcentaje).ToList
            Dim t_gastos = t.lst_TarjetaLiquidacionGastos.FindAll(Function(x) lstImpCredito.Exists(Function(i) i.cuenta_id = x.Tarjeta_percepcion.cuenta_id))
            Dim t_gastoExtraCreditoNeto = t.lst_TarjetaLiquidacionGastosExtra.FindAll(Function(x) x.impuesto_id > 0).FindAll(Function(x) x.Impuesto.valor = porcentaje And x.Impuesto.tipo = "CREDITO")
            Dim t_gastoExtraCreditoImp = t.lst_TarjetaLiquidacionGastosExtra.FindAll(Function(x) x.gasto_tipo_id > 0).FindAll(Function(x) lstImpCredito.Exists(Function(imp) imp.cuenta_id = x.Gasto_tipo.cuenta_id))

            Dim t_gastosSum = t_gastos.FindAll(Function(x) x.id <> Nothing).Sum(Function(x) x.importe)
            Dim t_gastosExtraSum = t_gastoExtraCreditoNeto.FindAll(Function(x) x.id <> Nothing).Sum(Function(x) x.importe)
            Dim t_gastoExtraIvaSum = t_gastoExtraCreditoImp.FindAll(Function(x) x.id <> Nothing).Sum(Function(x) x.importe)
            Return t_gastosSum + t_gastosExtraSum + t_gastoExtraIvaSum
        End Function

        ''' <summary>
        ''' VAT-bearing lines supply their computed VAT value. Lines without VAT that are tied to a
        ''' tax at this rate are themselves the tax, so their importe is added whole.
        ''' </summary>
        Public Shared Function CalcularImpuesto(g As modEntities.gasto, porcentaje As Decimal) As Decimal
            Dim g_gastos = g.lst_GastoLinea.FindAll(Function(x) x.v_tieneIva).FindAll(Function(x) x.iva = porcentaje).Sum(Function(x) x.v_ivaValor)
            Dim g_gastosExtra = g.lst_GastoLinea.FindAll(Function(x) Not x.v_tieneIva).FindAll(Function(x) x.Impuesto.valor = porcentaje).Sum(Function(x) x.importe)
            Return g_gastos + g_gastosExtra
        End Function

        ''' <summary>
        ''' Adds the amounts of bank expense lines whose tax has this rate and of lines whose
        ''' expense type posts to the account of the first catalog tax at this rate with a
        ''' non-default id.
        ''' </summary>
        Public Shared Function CalcularImpuesto(B As modEntities.banco_gasto, porcentaje As Decimal) As Decimal
            Dim lstImpCredito = ClsEnumerados.Instancia.lst_impuesto.FindAll(Function(x) x.valor = porcentaje).ToList
            Dim lstGastosExtra = B.lstBancoGastoLinea.FindAll(Function(x) x.Impuesto.valor = porcentaje).Sum(Function(x) x.importe)
            Dim lstGastos = B.lstBancoGastoLinea.FindAll(Function(x) x.Gasto_tipo.cuenta_id = lstImpCredito.Find(Function(i) i.id <> Nothing).cuenta_id).Sum(Function(x) x.importe)
            Return lstGastosExtra + lstGastos
        End Function
    End Class

    Dim _LibroDiario As modEntities.libro_diario
    ''' <summary>
    ''' Created on first read, so callers never receive Nothing; assigning Nothing only means the
    ''' next read builds a fresh empty record. The next two properties follow the same pattern.
    ''' </summary>
    Public Property LibroDiario As modEntities.libro_diario
        Get
            If _LibroDiario Is Nothing Then
                _LibroDiario = New modEntities.libro_diario
            End If
            Return _LibroDiario
        End Get
        Set(value As modEntities.libro_diario)
            _LibroDiario = value
        End Set
    End Property
    Dim _LibroIva As modEntities.libro_iva
    Public Property LibroIva As modEntities.libro_iva
        Get
            If _LibroIva Is Nothing Then
                _LibroIva = New modEntities.libro_iva
            End If
            Return _LibroIva
        End Get
        Set(value As modEntities.libro_iva)
            _LibroIva = value
        End Set
    End Property
    Dim _LibroIvaLinea As modEntities.libro_iva_linea
    Public Property LibroIvaLinea As modEntities.libro_iva_linea
        Get
            If _LibroIvaLinea Is Nothing Then
                _LibroIvaLinea = New modEntities.libro_iva_linea
            End If
            Return _LibroIvaLinea
        End Get
        Set(value As modEntities.libro_iva_linea)
            _LibroIvaLinea = value
        End Set
    End Property
    Dim _lstEntidad As List(Of entidad)
    ''' <summary>
    ''' Filled by CargarOtrosDatos with every entity referenced by invoices, expense suppliers,
    ''' journal entries and bank branches; the name and tax id helpers look entities up here.
    ''' </summary>
    Public Property lstEntidad As List(Of entidad)
        Get
            If _lstEntidad Is Nothing Then _lstEntidad = New List(Of entidad)
            Return _lstEntidad
        End Get
        Set(value As List(Of entidad))
            _lstEntidad = value
        End Set
    End Property


    Dim _lstLibroDiario As List(Of libro_diario)
    ''' <summary>
    ''' Holds the journal entries behind the VAT lines. CargarOtrosDatos may append net-account
    ''' entries to it, and it is the default input of getSource.
    ''' </summary>
    Public Property lstLibroDiario As List(Of libro_diario)
        Get
            If _lstLibroDiario Is Nothing Then
                _lstLibroDiario = New List(Of libro_diario)
            End If
            Return _lstLibroDiario
        End Get
        Set(value As List(Of libro_diario))
            _lstLibroDiario = value
        End Set
    End Property
    Dim _lstLibroIvaLinea As List(Of libro_iva_linea)
    ''' <summary>
    ''' Set by BuscarLibroIvaReporte; its libro_iva_id and libro_diario_id values drive the later
    ''' loads and links.
    ''' </summary>
    Public Property lstLibroIvaLinea As List(Of libro_iva_linea)
        Get
            If _lstLibroIvaLinea Is Nothing Then
                _lstLibroIvaLinea = New List(Of libro_iva_linea)
            End If
            Return _lstLibroIvaLinea
        End Get
        Set(value As List(Of libro_iva_linea))
            _lstLibroIvaLinea = value
        End Set
    End Property

    ''' <summary>
    ''' These lists start empty and are replaced by CargarOtrosDatos. getObjeto and the row helpers
    ''' search only these in-memory copies, never the database.
    ''' </summary>
    Protected lstFacturas As New List(Of factura)
    Protected lstOperacionMoneda As New List(Of operacion_moneda)
    Protected lstProveedores As New List(Of proveedor)
    Protected lstGastos As New List(Of gasto)
    Protected lstLiquidaciones As New List(Of tarjeta_liquidacion)
    Protected lstBancoGasto As New List(Of banco_gasto)
    Protected lstBancoGastoLinea As New List(Of banco_gasto_linea)
    Protected lstPago As New List(Of pago)
    Protected lstPagoRetencion As New List(Of pago_retencion)
    Protected lstProcesos As New List(Of proceso)
    ''' <summary>
    ''' Journal entries on net accounts for the loaded processes. getNeto's fallback sums them per
    ''' process, and lstCtasNeto is derived from them.
    ''' </summary>
    Protected lstLDNeto As New List(Of libro_diario)
    Protected lstLibroDiarioTodo As New List(Of libro_diario)
    Protected lstLibroIva As New List(Of libro_iva)
    ''' <summary>
    ''' Starts as Nothing, unlike the lists above. esNeto calls Contains on it, so CargarOtrosDatos
    ''' must have run with at least one journal entry first.
    ''' </summary>
    Protected lstCtasNeto As List(Of Integer)

    ''' <summary>
    ''' Loads the VAT book lines in the range, then the distinct journal entries they reference,
    ''' then everything else through CargarOtrosDatos. With detallado True, the net-account entries
    ''' are appended to lstLibroDiario, so they become rows of their own.
    ''' </summary>
    Public Sub BuscarLibroIvaReporte(ByVal desde As Date, ByVal hasta As Date, Optional ByVal detallado As Boolean = False)
        lstLibroIvaLinea = libro_iva_linea.FillListByFilter(getConn, desde, hasta, True, False)
        Dim lstLDIds = lstLibroIvaLinea.Select(Function(x) x.libro_diario_id).Distinct.ToList
        lstLibroDiario = libro_diario.FillListByIds(lstLDIds, getConn)
        CargarOtrosDatos(detallado)
    End Sub

    ''' <summary>
    ''' Takes the accounts of every bank branch account that is not of type CUENTA TARJETA. It scans
    ''' all journal entries of the same process and reports True as soon as one of them on such an
    ''' account has a reconciliation date equal to 1900-01-01, the value compared here for an
    ''' unreconciled entry. It returns False when none match or the process has no bank entries.
    ''' </summary>
    Public Function BancoSinConciliar(ByVal libroDiario As libro_diario) As Boolean
        Dim lstCtas = ClsEnumerados.Instancia.lst_banco_sucursal_cuenta.FindAll(Function(x) x.tipo <> "CUENTA TARJETA").Select(Function(x) x.cuenta_id).Distinct.ToList
        With libroDiario
            For Each ldReg In .Proceso.lst_libro_diario.FindAll(Function(x) lstCtas.Contains(x.cuenta_id))
                If ldReg.Banco_Conciliacion.banco_conciliado = CDate("1900-01-01 00:00:00") Then
                    Return True
                End If
            Next
        End With
        Return False
    End Function

    ''' <summary>
    ''' Runs only when journal entries are loaded; otherwise every list keeps its previous contents.
    ''' The distinct process ids of those entries drive every query that follows.
    ''' </summary>
    Protected Sub CargarOtrosDatos(Optional ByVal detallado As Boolean = False)
        If lstLibroDiario.Count > 0 Then
            Dim lstProcIds = lstLibroDiario.Select(Function(l) l.proceso_id).Distinct.ToList
            lstLDNeto = libro_diario.FillListNetoLibroCompras(getConn, lstProcIds, detallado)
            ' The net-account entries have no VAT line of their own; the loop at the end gives
            ' them empty placeholders.
            If detallado Then lstLibroDiario.AddRange(lstLDNeto)
            lstCtasNeto = lstLDNeto.Select(Function(x) x.cuenta_id).Distinct.ToList

            ' Invoices are loaded with their lines, line prices and tax rows in bulk, then wired
            ' together. This gives the Neto calculators and the invoice totals the children and
            ' back-references they need.
            lstFacturas = factura.FillListByProcesoIds(lstProcIds, getConn)
            Dim lstFacturaLinea = factura_linea.FillListByFacturaIDS((From f In lstFacturas Select f.id).Distinct.ToList, getConn)
            Dim lstFacturaLineaPrecio = factura_linea_precio.FillListByFacturaLineaIDS((From fl In lstFacturaLinea Select fl.id).Distinct.ToList, getConn)
            Dim lstFacturaImpuesto = factura_impuesto.FillListByFacturaIDS((From f In lstFacturas Select f.id).Distinct.ToList, getConn)
            For Each f As modEntities.factura In lstFacturas
                f.lst_FacturaLinea = lstFacturaLinea.FindAll(Function(x) x.factura_id = f.id)
                For Each fl In f.lst_FacturaLinea
                    fl.Factura = f
                    fl.lst_Factura_Linea_Precio = lstFacturaLineaPrecio.FindAll(Function(x) x.factura_linea_id = fl.id)
                Next
                Dim lstImpItem = lstFacturaImpuesto.FindAll(Function(x) x.factura_id = f.id)
                If lstImpItem IsNot Nothing Then
                    f.lst_FacturaImpuesto = lstImpItem
                Else
                    f.lst_FacturaImpuesto = New List(Of factura_impuesto)
                End If
            Next

            ' For each cancelled operation, journal entries recorded under its proceso_anulado_id
            ' are moved in memory to the operation's own process id. getObjeto then resolves them
            ' to the operation, and its vAnulada flag zeroes the amounts and labels the entity
            ' ANULADA.
            lstOperacionMoneda = operacion_moneda.FillListByProcesoIds(lstProcIds, getConn)
            For Each o In lstOperacionMoneda
                If o.vAnulada Then
                    Dim lstLibD = lstLibroDiario.FindAll(Function(x) x.proceso_id = o.proceso_anulado_id)
                    For Each ld In lstLibD
                        ld.proceso_id = o.proceso_id
                    Next
                End If
            Next

            lstGastos = gasto.FillListByProcesoIds(lstProcIds, ClsVariablesSesion.Instancia.getConn)
            lstLiquidaciones = tarjeta_liquidacion.FillListByProcesoIds(lstProcIds, getConn)

            lstProcesos = proceso.FillListByProcesoIds(lstProcIds, getConn)
            ' Bank expenses come both by process and through lines loaded by process, so the same
            ' expense can arrive twice. Grouping by id keeps the first copy; for example, expense
            ' 7 loaded both ways remains a single item.
            lstBancoGasto = banco_gasto.FillListByProcesoIds(lstProcIds, getConn)
            lstBancoGastoLinea = banco_gasto_linea.FillListByProcesoIds(lstProcIds, getConn)
            With lstBancoGasto
                .AddRange(banco_gasto.FillListByIds((From x In lstBancoGastoLinea Select x.banco_gasto_id).Distinct.ToList, getConn))
            End With
            If lstBancoGasto.Count > 0 Then
                lstBancoGasto = (From bg In lstBancoGasto
                                Group bg By bg.id Into a = Group
                                 Select a.First).ToList
            End If
            lstPago = pago.FillListByProcesoIds(lstProcIds, getConn)
            lstPagoRetencion = pago_retencion.FillListByPagoIds((From x In lstPago Select x.id).Distinct.ToList, getConn)
            ' The join keeps only payments with at least one withholding and repeats a payment
            ' once per withholding. With no withholdings at all, the list is emptied so getObjeto
            ' never returns withholdings.
            If lstPagoRetencion.Count > 0 Then
                lstPago = (From p In lstPago
                            Join r In lstPagoRetencion On p.id Equals r.pago_id
                            Select p).ToList
            Else
                lstPago = New List(Of pago)
            End If
            ' Entity ids come from invoices, expense suppliers, journal entries and bank expenses;
            ' for bank expenses the bank branch id is added as an entity id. Distinct then removes
            ' the repeats.
            Dim lstEntidadIDs As New List(Of Integer)
            lstEntidadIDs.AddRange((From f In lstFacturas Select f.entidad_id).Distinct.ToList)
            lstProveedores = proveedor.FillListByEntidadIDS((From f In lstFacturas Select f.entidad_id).Distinct.ToList, getConn)
            Dim lstPro2 = proveedor.FillListByIDS((From g In lstGastos Select g.proveedor_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            ' Union drops suppliers that proveedor's own equality considers duplicates, since the
            ' invoice and expense loads can return the same supplier.
            lstProveedores = lstProveedores.Union(lstPro2).ToList
            lstEntidadIDs.AddRange((From x In lstPro2 Select x.entidad_id).Distinct.ToList)
            lstEntidadIDs.AddRange((From x In lstLibroDiario Select x.entidad_id).Distinct.ToList)
            lstEntidadIDs.AddRange((From x In lstBancoGasto Select x.Banco_sucursal_cuenta.banco_sucursal_id).ToList)
            lstEntidadIDs = lstEntidadIDs.Distinct.ToList

            lstEntidad = entidad.FillListByEntidadIds(lstEntidadIDs, getConn)
            For Each prov In lstProveedores
                prov.Entidad = lstEntidad.Find(Function(x) x.id = prov.entidad_id)
            Next
            ' Links each bank branch to the entity whose id equals the branch id; getVCuil reads
            ' the tax id for bank expenses through this link.
            For Each bg In lstBancoGasto
                bg.Banco_sucursal_cuenta.Banco_sucursal.Entidad = lstEntidad.Find(Function(x) x.id = bg.Banco_sucursal_cuenta.banco_sucursal_id)
            Next
            For Each bgl In lstBancoGastoLinea
                bgl.Banco_gasto = lstBancoGasto.Find(Function(x) x.id = bgl.banco_gasto_id)
            Next

            lstLibroIva = libro_iva.FillListByIds((From lil In lstLibroIvaLinea Select lil.libro_iva_id).Distinct.ToList, getConn)
            ' Every journal entry ends with a VAT line and VAT book object, empty ones when no
            ' line refers to it. This keeps getSource's period lookup from reaching Nothing.
            For Each ld In lstLibroDiario
                Dim lilReg = lstLibroIvaLinea.Find(Function(x) x.libro_diario_id = ld.id)
                If lilReg IsNot Nothing Then
                    ld.Libro_Iva_Linea = lilReg
                    ld.Libro_Iva_Linea.Libro_iva = lstLibroIva.Find(Function(x) x.id = lilReg.libro_iva_id)
                Else
                    ld.Libro_Iva_Linea = New modEntities.libro_iva_linea
                    ld.Libro_Iva_Linea.Libro_iva = New modEntities.libro_iva
                End If
                ld.Entidad = lstEntidad.Find(Function(x) x.id = ld.entidad_id)
            Next
        End If
    End Sub

    ''' <summary>
    ''' An entity without a loaded supplier counts as not exempt; the EXENTO test ignores case
    ''' because of Option Compare Text.
    ''' </summary>
    Public Function esExento(ByVal entidad_id As Integer) As Boolean
        Dim prov As proveedor = lstProveedores.Find(Function(x) x.entidad_id = entidad_id)
        If prov IsNot Nothing Then
            Return prov.condicioniva = "EXENTO"
        End If
        Return False
    End Function

    ''' <summary>
    ''' True only for accounts that appeared among the net-account entries loaded by
    ''' CargarOtrosDatos.
    ''' </summary>
    Public Function esNeto(cuenta_id As Integer) As Boolean
        Return lstCtasNeto.Contains(cuenta_id)
    End Function
    ''' <summary>
    ''' Besides the net accounts, an entry counts as net when its process belongs to a currency
    ''' operation and it is posted to a cash payment form account (type EFECTIVO).
    ''' </summary>
    Public Function esNeto(lDiario As libro_diario) As Boolean
        If lstCtasNeto.Contains(lDiario.cuenta_id) Then Return True
        Dim lstOper = lstOperacionMoneda.Find(Function(x) x.proceso_id = lDiario.proceso_id)
        If lstOper IsNot Nothing Then
            Dim lstFormasPago = ClsEnumerados.Instancia.Formas_Pago.FindAll(Function(x) x.tipo = "EFECTIVO").Select(Function(y) y.cuenta_id)
            Return lstFormasPago.Contains(lDiario.cuenta_id)
        End If
        Return False
    End Function

    ''' <summary>
    ''' Builds one anonymous row per journal entry and returns the list typed as Object, so
    ''' consumers reach its members by late binding or data binding. The source document is resolved
    ''' once in the first Select and handed to every helper, so getObjeto is not repeated for each
    ''' column.
    ''' </summary>
    Public Function getSource(Optional ByVal lstLD As List(Of modEntities.libro_diario) = Nothing) As Object
        If lstLD Is Nothing Then lstLD = lstLibroDiario
        Dim lstImp = ClsEnumerados.Instancia.lst_impuesto
        ' Members are evaluated left to right, so vEntidad runs before vCuil. getVEntidad sets
        ' ld.Entidad for invoices and expenses, and vCuil then reads that value. orden comes from
        ' the catalog tax posted to the entry's account, or 0 when none is.
        Return (From l In lstLD
                Select New With {.Ld = l, .obj = getObjeto(l)}).Select(Function(l) New With
                                                           {
                                                               l.Ld,
                                                               .libro_diario_id = l.Ld.id,
                                                               .proceso_id = l.Ld.proceso_id,
                                                               .cuenta_id = l.Ld.cuenta_id,
                                                               .Cuenta_Descripcion = l.Ld.Cuenta_Descripcion,
                                                               .vencimiento = l.Ld.vencimiento,
                                                               .periodo = l.Ld.Libro_Iva_Linea.Libro_iva.periodo,
                                                               .entidad_id = getEntidadId(l.Ld, l.obj),
                                                               .Importe = l.Ld.v_Importe,
                                                               .Debe = l.Ld.debe,
                                                               .Haber = l.Ld.haber,
                                                               .comprobante = getComprobante(l.Ld, l.obj),
                                                               .moneda_id = l.Ld.moneda_id,
                                                               .vEntidad = getVEntidad(l.Ld, l.obj),
                                                               .vProvinciaEntidad = getVProvinciaEntidad(l.Ld, l.obj),
                                                               .vCuil = getVCuil(l.Ld, l.obj),
                                                               .tarjeta_id = getTarjetaId(l.Ld, l.obj),
                                                               .banco_sucursal_id = getBancoSucursalId(l.Ld, l.obj),
                                                               .Neto = getNeto(l.Ld, l.obj, True),
                                                               .NetoNoGravado = getNeto(l.Ld, l.obj, False),
                                                               .Exento = getExento(l.Ld, l.obj),
                                                               .orden = If(lstImp.Exists(Function(x) x.cuenta_id = l.Ld.cuenta_id), lstImp.Find(Function(x) x.cuenta_id = l.Ld.cuenta_id).orden, 0),
                                                               .obj = l.obj
                                                               }
                ).ToList

    End Function

    ''' <summary>
    ''' Resolves a journal entry's source document from its process id in a fixed priority; the
    ''' first match wins. The order is payment withholdings (returned as a list), invoice, card
    ''' settlement, expense, bank expense through one of its lines, bank expense directly, currency
    ''' operation, then the process itself. When nothing matches it returns a new plain Object,
    ''' never Nothing, which every helper then treats as their Case Else.
    ''' </summary>
    Protected Function getObjeto(ld As libro_diario) As Object
        Dim lstPagoProceso = lstPago.FindAll(Function(x) x.proceso_id = ld.proceso_id)
        If lstPagoProceso.Count > 0 Then
            Dim lstRetenciones = lstPagoRetencion.FindAll(Function(x) lstPagoProceso.Exists(Function(y) y.id = x.pago_id)).ToList
            If lstRetenciones.Count > 0 Then
                Return lstRetenciones
            End If
        End If
        Dim factura = lstFacturas.Find(Function(x) x.proceso_id = ld.proceso_id)
        If factura IsNot Nothing Then
            Return factura
        End If
        Dim liquidacion = lstLiquidaciones.Find(Function(x) x.proceso_id = ld.proceso_id)
        If liquidacion IsNot Nothing Then
            Return liquidacion
        End If
        Dim gasto = lstGastos.Find(Function(x) x.proceso_id = ld.proceso_id)
        If gasto IsNot Nothing Then
            Return gasto
        End If
        Dim bancoGL = lstBancoGastoLinea.Find(Function(x) x.proceso_id = ld.proceso_id)
        If bancoGL IsNot Nothing Then
            Return bancoGL.Banco_gasto
        End If
        Dim bancoG = lstBancoGasto.Find(Function(x) x.proceso_id = ld.proceso_id)
        If bancoG IsNot Nothing Then
            Return bancoG
        End If
        Dim cambio = lstOperacionMoneda.Find(Function(x) x.proceso_id = ld.proceso_id)
        If cambio IsNot Nothing Then
            Return cambio
        End If
        Dim proceso = lstProcesos.Find(Function(x) x.id = ld.proceso_id)
        If proceso IsNot Nothing Then
            Return proceso
        End If
        Return New Object
    End Function

    ''' <summary>
    ''' Process 0 marks entries carried over from earlier operations, so no document is looked up. A
    ''' Nothing obj lets callers skip the precomputed object. Each type gets its own label, such as
    ''' "Liq 45" for a card settlement or "Ret 10,11" for two withholdings.
    ''' </summary>
    Private Function getComprobante(ld As libro_diario, obj As Object) As String
        If ld.proceso_id = 0 Then
            Return "PENDIENTE DE OPERACIONES ANTERIORES"
        End If
        If obj Is Nothing Then obj = getObjeto(ld)
        Select Case True
            Case TypeOf (obj) Is factura
                Return CType(obj, factura).v_PrefijoTipoNro
            Case TypeOf (obj) Is tarjeta_liquidacion
                Return "Liq " & CType(obj, tarjeta_liquidacion).nro_liquidacion
            Case TypeOf (obj) Is gasto
                Return "Fc " & CType(obj, gasto).tipo & " " & CType(obj, gasto).comprobante
            Case TypeOf (obj) Is List(Of pago_retencion)
                Return "Ret " & String.Join(",", (From r In CType(obj, List(Of pago_retencion)) Select r.nro_retencion))
            Case TypeOf (obj) Is operacion_moneda
                Return "CV " & CType(obj, operacion_moneda).nro_operacion
            Case TypeOf (obj) Is proceso
                Return CType(obj, proceso).v_CategoriaNombre
            Case TypeOf (obj) Is banco_gasto
                ' Bank expenses take the category name of their process, and the function ends
                ' with Nothing when that process was not loaded.
                Dim prc = lstProcesos.Find(Function(x) x.id = ld.proceso_id)
                If prc IsNot Nothing Then
                    Return prc.v_CategoriaNombre
                End If
            Case Else
                Return ld.comprobante
        End Select
        Return Nothing
    End Function
    ''' <summary>
    ''' The result is a String, so integer ids are converted implicitly. Process 0 gives an empty
    ''' string, while an unmatched type gives "0". Bank expenses answer with their bank branch id,
    ''' matching how CargarOtrosDatos registered it as an entity.
    ''' </summary>
    Private Function getEntidadId(ld As libro_diario, obj As Object) As String
        If ld.proceso_id = 0 Then
            Return ""
        End If
        If obj Is Nothing Then obj = getObjeto(ld)
        Select Case True
            Case TypeOf (obj) Is factura
                Return CType(obj, factura).entidad_id
            Case TypeOf (obj) Is gasto
                Return CType(obj, gasto).Proveedor.entidad_id
            Case TypeOf (obj) Is banco_gasto
                Return CType(obj, banco_gasto).Banco_sucursal_cuenta.banco_sucursal_id
            Case TypeOf (obj) Is pago_retencion Or TypeOf (obj) Is List(Of pago_retencion)
                Return ld.entidad_id
            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Returns the display name for the row and, for invoices and expenses, also stores the
    ''' matching entity on the entry. An invoice prefers its supplier's business name and falls back
    ''' to the entity's ApeyNom when no supplier is loaded.
    ''' </summary>
    Private Function getVEntidad(ld As libro_diario, obj As Object) As String
        If ld.proceso_id = 0 Then
            Return ""
        End If
        If obj Is Nothing Then obj = getObjeto(ld)
        Select Case True
            Case TypeOf (obj) Is factura
                ld.Entidad = lstEntidad.Find(Function(x) x.id = CType(obj, factura).entidad_id)
                Dim prov = lstProveedores.Find(Function(x) x.entidad_id = CType(obj, factura).entidad_id)
                If prov IsNot Nothing Then
                    Return prov.razon_social
                Else
                    Return ld.Entidad.ApeyNom
                End If
            Case TypeOf (obj) Is tarjeta_liquidacion
                Return CType(obj, tarjeta_liquidacion).Tarjeta.nombre
            Case TypeOf (obj) Is gasto
                ld.Entidad = lstProveedores.Find(Function(x) x.id = CType(obj, gasto).proveedor_id).Entidad
                Return lstProveedores.Find(Function(x) x.id = CType(obj, gasto).proveedor_id).razon_social
            Case TypeOf (obj) Is banco_gasto
                Return CType(obj, banco_gasto).Banco_sucursal_cuenta.v_Descripcion
            Case TypeOf (obj) Is operacion_moneda
                If CType(obj, operacion_moneda).vAnulada Then
                    Return "ANULADA"
                Else
                    Return ld.vEntidadAyN
                End If
            Case Else
                Return ld.vEntidadAyN
        End Select
    End Function
    ''' <summary>
    ''' Invoices and expenses take the province from the supplier and set ld.Entidad as getVEntidad
    ''' does. Card settlements, bank expenses and cancelled operations have no province; every other
    ''' case reads it from the entity already on the entry.
    ''' </summary>
    Private Function getVProvinciaEntidad(ld As libro_diario, obj As Object) As String
        If ld.proceso_id = 0 Then
            Return ""
        End If
        If obj Is Nothing Then obj = getObjeto(ld)
        Select Case True
            Case TypeOf (obj) Is factura
                ld.Entidad = lstEntidad.Find(Function(x) x.id = CType(obj, factura).entidad_id)
                Dim prov = lstProveedores.Find(Function(x) x.entidad_id = CType(obj, factura).entidad_id)
                If prov IsNot Nothing Then
                    Return prov.vProvincia
                Else
                    Return ld.Entidad.vProvincia
                End If
            Case TypeOf (obj) Is tarjeta_liquidacion
                Return ""
            Case TypeOf (obj) Is gasto
                ld.Entidad = lstProveedores.Find(Function(x) x.id = CType(obj, gasto).proveedor_id).Entidad
                Return lstProveedores.Find(Function(x) x.id = CType(obj, gasto).proveedor_id).vProvincia
            Case TypeOf (obj) Is banco_gasto
                Return ""
            Case TypeOf (obj) Is operacion_moneda
                If CType(obj, operacion_moneda).vAnulada Then
                    Return ""
                Else
                    Return ld.Entidad.vProvincia
                End If
            Case Else
                Return ld.Entidad.vProvincia
        End Select
    End Function

    ''' <summary>
    ''' Invoices, expenses and withholdings read the tax id from ld.Entidad, which CargarOtrosDatos
    ''' or the earlier getVEntidad call must already have set. Card settlements use the card's CUIT
    ''' and bank expenses use the entity linked to their bank branch.
    ''' </summary>
    Private Function getVCuil(ld As libro_diario, obj As Object) As String
        If ld.proceso_id = 0 Then
            Return ""
        End If
        If obj Is Nothing Then obj = getObjeto(ld)
        Select Case True
            Case TypeOf (obj) Is factura, TypeOf (obj) Is gasto, TypeOf (obj) Is pago_retencion, TypeOf (obj) Is List(Of pago_retencion)
                Return ld.Entidad.cuil
            Case TypeOf (obj) Is tarjeta_liquidacion
                Return CType(obj, tarjeta_liquidacion).Tarjeta.cuit
            Case TypeOf (obj) Is banco_gasto
                Return CType(obj, banco_gasto).Banco_sucursal_cuenta.Banco_sucursal.Entidad.cuil
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Only card settlements carry a card id; TryCast yields Nothing for any other type, so the
    ''' answer is 0.
    ''' </summary>
    Private Function getTarjetaId(ld As libro_diario, obj As Object) As Integer
        If ld.proceso_id = 0 Then
            Return 0
        End If
        If obj Is Nothing Then obj = getObjeto(ld)
        Dim tLiq As tarjeta_liquidacion = TryCast(obj, tarjeta_liquidacion)
        If tLiq IsNot Nothing Then
            Return tLiq.tarjeta_id
        End If
        Return 0
    End Function
    ''' <summary>
    ''' Only bank expenses yield a branch id, taken from their bank branch account; every other type
    ''' gives 0.
    ''' </summary>
    Private Function getBancoSucursalId(ld As libro_diario, obj As Object) As Integer
        If ld.proceso_id = 0 Then
            Return 0
        End If
        If obj Is Nothing Then obj = getObjeto(ld)
        Dim bG As banco_gasto = TryCast(obj, banco_gasto)
        If bG IsNot Nothing Then
            Return bG.Banco_sucursal_cuenta.banco_sucursal_id
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Gravado False asks for the non-taxed net, which exists only for invoices. Type C invoices
    ''' report 0 in both columns because getExento reports their whole total. Example: a type C
    ''' invoice totalling 500 gives Neto 0, NetoNoGravado 0 and Exento 500.
    ''' </summary>
    Private Function getNeto(ld As libro_diario, obj As Object, Gravado As Boolean) As Decimal
        If ld.proceso_id = 0 Then
            Return 0
        End If
        If obj Is Nothing Then obj = getObjeto(ld)
        If Gravado = False And TypeOf obj IsNot factura Then
            Return 0
        End If
        If TypeOf obj Is factura Then
            If Gravado = True And CType(obj, factura).tipo <> "C" Then
                Return CType(obj, factura).vTotalNetoFactura
            ElseIf Gravado = False Then
                If CType(obj, factura).tipo <> "C" Then
                    Return CType(obj, factura).vTotalNoGravadoFactura
                Else
                    Return 0
                End If
            Else
                Return 0
            End If
        End If
        If TypeOf obj Is operacion_moneda Then
            Dim om As operacion_moneda = obj
            If om.vAnulada Then
                Return 0
            End If
            ' For a currency operation, the net is the sum of its process's entries in currency 1
            ' that post to a payment form account whose currency equals the operation's currency.
            Dim lstLD = om.Proceso.lst_libro_diario.FindAll(Function(x) x.moneda_id = 1 And x.Cuenta.moneda_id = om.moneda_id And ClsEnumerados.Instancia.Formas_Pago.Select(Function(y) y.cuenta_id).Contains(x.cuenta_id))
            If lstLD IsNot Nothing Then
                Return lstLD.Sum(Function(x) x.v_Importe)
            Else
                Return 0
            End If
        End If
        ' Any other document falls back to the process's net-account entries, taken as debit minus
        ' credit. Example: debits of 1000 and a credit of 200 give 800.
        Dim lstPLD = lstLDNeto.FindAll(Function(x) x.proceso_id = ld.proceso_id)
        Return lstPLD.Sum(Function(x) x.debe - x.haber)
    End Function
    ''' <summary>
    ''' Only invoices carry an exempt amount. Types other than C report their exempt total, while a
    ''' type C invoice reports its whole total, mirroring the zero net that getNeto gives it.
    ''' </summary>
    Private Function getExento(ld As libro_diario, obj As Object) As Decimal
        If ld.proceso_id = 0 Then
            Return 0
        End If
        If obj Is Nothing Then obj = getObjeto(ld)
        If TypeOf obj IsNot factura Then
            Return 0
        End If

        If CType(obj, factura).tipo <> "C" Then
            Return CType(obj, factura).vTotalExentoFactura
        End If
        Return CType(obj, factura).v_TotalFactura
    End Function

End Class
