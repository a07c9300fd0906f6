' Fills a Telerik sums-and-balances report for a date range. CargarDatos writes the logo and
' header texts, then sets the report's data source from BuscarSumasYSaldos. That function queries
' the period's rows and, when prior balances are wanted, runs a second query for everything before
' the start date and folds it into each account's balance; otherwise it calls OcultarSaldoAnt to
' hide those columns. CargarDatos reads the branch, company and time from the shared session
' instance, so that instance must already be set, for example through the second constructor.
Option Compare Text

Imports modEntities
Imports telerikReporting = Telerik.Reporting

Public Class RptSumasYSaldos
    ''' <summary>
    ''' Constructor basico Requerido por telerik
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Replaces the shared session instance that CargarDatos later reads; the parameterless
    ''' constructor leaves it untouched.
    ''' </summary>
    Public Sub New(clsVarSes As modEntities.ClsVariablesSesion)
        ' This call is required by the telerik Report Designer.
        InitializeComponent()

        'Asocia Variables de Sesion desde la interfaz de usuario.
        modEntities.ClsVariablesSesion.Instancia = clsVarSes

    End Sub

    Public Sub CargarDatos(desde As Date, hasta As Date, Optional lstCuentas As List(Of modEntities.cuenta) = Nothing,
                            Optional conSaldoAnt As Boolean = True, Optional conciliados? As Boolean = Nothing, Optional Suc As sucursal = Nothing, Optional Real? As Boolean = Nothing)

        'Logo de la Empresa
        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        'Encabezado
        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbCrLf

        ' Only Nothing counts as all accounts here; an empty list adds no text, yet it still
        ' yields an empty id string for the query, just like Nothing.
        If lstCuentas Is Nothing Then txtFechas.Value &= "Todas las Cuentas - "

        txtFechas.Value &= IIf(conSaldoAnt, "Con", "Sin") & " Saldo Acumulado"

        If Suc IsNot Nothing Then
            txtFechas.Value &= vbCrLf & Suc.v_EmpresaSucursal
        Else
            txtFechas.Value &= vbCrLf & ClsVariablesSesion.Instancia.Empresa.razonsocial
        End If

        ' conciliados is nullable: True adds no line, False adds the test-operations line, and
        ' Nothing makes both comparisons Nothing, which If treats as False, so it reaches the
        ' Else.
        If conciliados = True Then
        ElseIf conciliados = False Then
            txtFechas.Value &= vbCrLf & "Operaciones de Prueba"
        Else
            txtFechas.Value &= vbCrLf & "Todas las Operaciones"
        End If

        'Informacion de la impresion
        Dim fecha As Date = ClsVariablesSesion.Instancia.FechaHora
        txtImpresion.Value = "Impresión: " & fecha.ToShortDateString & " " & fecha.ToShortTimeString

        Me.DataSource = BuscarSumasYSaldos(desde, hasta, lstCuentas, conSaldoAnt, conciliados, Suc, Real)

    End Sub

    Private Function BuscarSumasYSaldos(desde As Date, hasta As Date, Optional lstCuentas As List(Of modEntities.cuenta) = Nothing,
                            Optional conSaldoAnt As Boolean = True, Optional conciliados? As Boolean = Nothing, Optional Suc As sucursal = Nothing, Optional Real? As Boolean = Nothing) As List(Of oLibroDiario)

        'Proceso
        Dim txCuentas As String = ""


        ' Builds a comma-separated id string, e.g. ids 3 and 7 give "3, 7".
        If lstCuentas IsNot Nothing Then
            For Each ct As modEntities.cuenta In lstCuentas
                If (txCuentas.Trim <> "") Then txCuentas &= ", "
                txCuentas &= ct.id
            Next
        End If

        'Muestra Con o Sin Saldos Anteriores.
        Dim lstLibroDiario As List(Of oLibroDiario) = oLibroDiario.FillSumasYSaldos(desde, hasta, txCuentas, conciliados, Suc, Real)

        ' The second query ends one second before desde, so the period's own rows are not counted
        ' twice.
        If conSaldoAnt Then
            'Carga Saldo Anterior
            Dim lstSaldoAnt As List(Of oLibroDiario) = oLibroDiario.FillSumasYSaldos(System.DateTime.MinValue, desde.AddSeconds(-1), txCuentas, conciliados, Suc, Real)

            For Each sumysal As oLibroDiario In lstLibroDiario

                ' Accounts found only in lstSaldoAnt are not added. Where a match exists, prior
                ' 100 plus period 25 gives a saldo of 125.
                Dim ctSalAnt As oLibroDiario = lstSaldoAnt.Find(Function(x) x.cuenta_id = sumysal.cuenta_id)
                If ctSalAnt IsNot Nothing Then
                    sumysal.SaldoAnte = ctSalAnt.saldo
                End If
                sumysal.saldo = sumysal.SaldoAnte + sumysal.saldo
            Next

        Else
            'Oculto todo lo relacionado a Saldo Anterior.
            OcultarSaldoAnt()

        End If

        Return lstLibroDiario
    End Function

    ''' <summary>
    ''' Oculta todas las Columnas relacionadas con Saldo Anterior.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub OcultarSaldoAnt()
        'Cambio anchos
        txtTitCuenta.Width += txtTitSaldoAnt.Width
        ' Widening these by the hidden column's width keeps the row at the same overall width.
        txtMadreDescripcion.Width += txtTitSaldoAnt.Width
        txtDescripcion.Width += txtTitSaldoAnt.Width
        'Oculto Columnas
        txtTitSaldoAnt.Visible = False
        txtMadreSaldoAnt.Visible = False
        txtSaldoAnt.Visible = False
    End Sub

End Class
