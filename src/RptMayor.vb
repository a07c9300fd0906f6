' Builds a general-ledger Telerik report for a date range, optionally limited to chosen accounts.
' CargarDatos writes header text from the filters, then calls BuscarMayor. BuscarMayor loads
' postings and, optionally, prior balances, computes a running balance per account, adds entity
' names and returns rows that become the report's DataSource. Both read the shared
' ClsVariablesSesion.Instancia for the logo, print time and connection, so it must be set before
' CargarDatos runs.
Option Compare Text
Imports modEntities
Partial Public Class RptMayor
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(ByVal clsVarSes As ClsVariablesSesion)
        InitializeComponent()
        ' Replaces the shared session instance that CargarDatos and BuscarMayor later read.
        ClsVariablesSesion.Instancia = clsVarSes
    End Sub
    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, Optional ByVal lstCuentas As List(Of cuenta) = Nothing,
                                        Optional ByVal conSaldoAnt As Boolean = True, Optional ByVal conciliados As Boolean? = Nothing, Optional ByVal Real As Boolean? = Nothing, Optional VerOpInt As Boolean = False)
        '
        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        '
        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString + Chr(13) + Chr(10)
        If lstCuentas Is Nothing Then txtFechas.Value &= "Todas las Cuentas - "
        txtFechas.Value &= IIf(conSaldoAnt, "Con", "Sin") & " Saldo Acumulado"
        ' A Nothing nullable matches neither True nor False, so it falls to Case Else; True adds
        ' no label.
        Select Case conciliados
            Case True
            Case False
                txtFechas.Value &= vbCrLf & "Operaciones de Prueba"
            Case Else
                txtFechas.Value &= vbCrLf & "Todas las Operaciones"
        End Select
        '
        Dim vFechaH = ClsVariablesSesion.Instancia.FechaHora
        txtImpresion.Value = "Impresión: " & vFechaH.ToShortDateString & " " & vFechaH.ToShortTimeString
        '
        Dim datosBuscados = BuscarMayor(desde, hasta, lstCuentas, conSaldoAnt, conciliados, Real, VerOpInt)
        ' Exiting here leaves DataSource unassigned, so the report shows no rows.
        If datosBuscados Is Nothing OrElse datosBuscados.Count = 0 Then
            MessageBox.Show("No se encontraron resultados con los parámetros de búsqueda seleccionados.",
                            "Sin resultados",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Information)
            Exit Sub
        End If
        Me.DataSource = datosBuscados
    End Sub
    Private Function BuscarMayor(ByVal desde As Date, ByVal hasta As Date, Optional ByVal lstCuentas As List(Of cuenta) = Nothing,
                    Optional ByVal conSaldoAnt As Boolean = True, Optional ByVal conciliados As Boolean? = Nothing, Optional ByVal Real As Boolean? = Nothing, Optional VerOpInt As Boolean = False)
        ' Joins the account ids with commas, so ids 3 and 7 give "3, 7"; with no list it stays
        ' empty and goes to FillMayor unchanged.
        Dim sCuentas = ""
        If lstCuentas IsNot Nothing Then
            For Each c In lstCuentas
                If sCuentas.Trim <> "" Then sCuentas += ", "
                sCuentas &= c.id
            Next
        End If
        Dim lstLD = oLibroDiario.FillMayor(desde, hasta, sCuentas, conciliados, Real)
        Dim lstSaldosAnt As New List(Of oLibroDiario)
        If conSaldoAnt Then
            ' Prior balances cover everything before desde, with the same account and
            ' conciliation filters as the postings.
            lstSaldosAnt = oLibroDiario.FillSumasYSaldos(Date.MinValue, desde.AddSeconds(-1), sCuentas, conciliados, Nothing, Real)
        Else
            ' Without prior balances, the balance-forward header and value are hidden.
            OcultarSaldoAnt()
        End If
        '
        For Each g In (From ld In lstLD
                      Group By ld.cuenta_id
                      Into Group
                      Order By Group.First.cuenta_id).ToList
            Dim v_SaldoAnt As Decimal = 0
            If conSaldoAnt Then
                ' The prior balance is stored on the account's first row, and the running total
                ' starts from it.
                Dim sa = lstSaldosAnt.Find(Function(x) x.cuenta_id = g.cuenta_id)
                If sa IsNot Nothing Then g.Group.First.SaldoAnte = sa.saldo
                g.Group.First.saldo = g.Group.First.SaldoAnte + g.Group.First.saldo
                v_SaldoAnt = g.Group.First.SaldoAnte
            End If
            For Each lg In g.Group
                ' With SaldoAnte 100, a row with debe 50 gives 150, then a row with haber 30 gives
                ' 120; without prior balances the total starts at 0.
                v_SaldoAnt += lg.debe - lg.haber
                lg.saldo = v_SaldoAnt
            Next
        Next
        ' Loads names for all distinct entity ids in one call.
        Dim lstEntidades = entidad.FillListByEntidadIds((lstLD.Select(Function(x) x.entidad_id).Distinct).ToList, ClsVariablesSesion.Instancia.getConn)
        ' The inner join drops any posting whose entidad_id has no match in lstEntidades.
        Return (From l In lstLD
               Join e In lstEntidades On l.entidad_id Equals e.id
               Select l.madre_id,
                l.vCuentaMadre,
                l.cuenta_id, l.Cuenta_Descripcion, l.SaldoAnte, l.proceso_id, l.Fecha, l.debe, l.haber, l.saldo,
                vEntidadAyN = e.AyN,
                v_observacion = If(VerOpInt,
                       String.Format("Op:{0} {1} {2}", l.proceso_id, l.comprobante, ObservacionProceso(l)),
                       String.Format("{0} {1}", l.comprobante, ObservacionProceso(l))
                   )
            ).ToList
    End Function
    ''' <summary>
    ''' The posting's own observation wins if it is non-empty; otherwise the invoice's, then the
    ''' payment order's, where an id above zero marks which one is present; else an empty string.
    ''' </summary>
    Private Function ObservacionProceso(l As oLibroDiario) As Object
        If l.v_observacion IsNot Nothing AndAlso l.v_observacion.Length > 0 Then
            Return l.v_observacion
        Else
            If l.Proceso.Factura.id > 0 Then
                Return l.Proceso.Factura.observacion
            ElseIf l.Proceso.OrdenPago.id > 0 Then
                Return l.Proceso.OrdenPago.observaciones
            Else
                Return String.Empty
            End If
        End If
    End Function
    Private Sub OcultarSaldoAnt()
        txtTitSaldoAnte.Visible = False
        txtSaldoAnte.Visible = False
    End Sub
End Class
