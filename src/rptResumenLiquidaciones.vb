' Builds a Telerik report that summarizes card settlements paid within a date range, optionally
' for a single card. The constructor that takes a session object stores it in the shared
' ClsVariablesSesion.Instancia, and CargarDatos reads that instance for the logo, print time,
' connection and company. CargarDatos loads the settlements and their journal lines, then the
' lines of the processes that adjust them, and merges detail rows with one adjustment row per
' settlement into the crosstab's data source. Option Compare Text makes the string filters on
' "TARJETA", "RETENCION", "GASTOS TARJETA" and "CREDITO" case-insensitive.
Option Compare Text
Imports modEntities
Imports modFunciones
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.WinControls.UI
''' <summary>
''' Clase para visualización agrupada de liquidaciones de todas las tarjetas dentro de un rango de fechas
''' </summary>
Partial Public Class rptResumenLiquidaciones
    Private Cls As New ClsLiquidaciones

    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Contructor de la clase. ansignamos las variables de session a la clase desde donde fue invocada.
    ''' </summary>
    ''' <param name="clsVarSes">Instancia de la clase variable de session</param>
    Public Sub New(ByVal clsVarSes As ClsVariablesSesion)
        InitializeComponent()
        ' This replaces the shared session instance, so CargarDatos and any other code reading
        ' ClsVariablesSesion.Instancia see this object from now on.
        ClsVariablesSesion.Instancia = clsVarSes
    End Sub
    ''' <summary>
    ''' Carga los datos del Reporte y filtra por las fechas recibidas como parametros y, si se indica, por la tarjeta
    ''' </summary>
    Public Sub CargarDatos(ByVal desde As Date, hasta As Date, Optional tarjeta As modEntities.tarjeta = Nothing)


        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        ' The report name starts as the title text, and the card name is appended only when a card
        ' with a positive id is given.
        Me.Name = txtTitulo.Value
        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString
        If tarjeta IsNot Nothing AndAlso tarjeta.id > 0 Then
            txtFechas.Value &= vbCrLf & tarjeta.nombre
            Me.Name = txtTitulo.Value & " " & tarjeta.nombre
        End If
        Dim FechaHora = ClsVariablesSesion.Instancia.FechaHora

        txtImpresion.Value = "Impresión: " & FechaHora.ToShortDateString & " " & FechaHora.ToShortTimeString

        ' When no card is passed, 0 is sent as the card filter. A card whose id is 0 or negative
        ' is still passed by its id, even though the header omits its name.
        Dim idTarjeta = 0
        If tarjeta IsNot Nothing Then
            idTarjeta = tarjeta.id
        End If

        Dim drLiq As List(Of modEntities.tarjeta_liquidacion) = tarjeta_liquidacion.FillListByFilter(ClsVariablesSesion.Instancia.getConn, desde, hasta, idTarjeta, "", "")

        ' When no settlements are found, the data source is not assigned and keeps whatever it
        ' held before.
        If drLiq.Count > 0 Then
            'Movimientos de todas las liquidaciones de la tarjeta

            Dim dlProcesos = libro_diario.FillListByProcesoIds(drLiq.Select(Function(x) x.proceso_id).ToList, ClsVariablesSesion.Instancia.getConn)

            Dim lstTarjetas = modEntities.ClsEnumerados.Instancia.lst_tarjeta
            '****Listas de Cuentas 20190709
            'Formas de pago
            Dim lstCtaFormaPagoSinTarjeta = modEntities.ClsEnumerados.Instancia.Formas_Pago.Where(Function(f) f.tipo <> "TARJETA" And f.tipo <> "RETENCION").Select(Function(f) f.cuenta_id).ToList
            ' Bank accounts count through their parent account (madre_id), and only for the
            ' current session's company.
            Dim lstCtaBanco = modEntities.ClsEnumerados.Instancia.lst_banco_sucursal_cuenta.Where(Function(b) b.empresa_id = ClsVariablesSesion.Instancia.Empresa.id).Select(Function(b) b.Cuenta.madre_id)

            ' Cash-side accounts are payment methods other than card and retention types, plus
            ' bank parent accounts. Journal lines on these accounts, or on their children, are
            ' left out of the adjustment total.
            Dim lstCuentas = lstCtaFormaPagoSinTarjeta.Union(lstCtaBanco).ToList

            Dim lstdetSinTarjeta = dlProcesos.Where(Function(ld) lstCuentas.Contains(ld.cuenta_id) OrElse lstCuentas.Contains(ld.Cuenta.madre_id)).ToList()
            Dim lstCtaPercepcion = (From p In modEntities.ClsEnumerados.Instancia.lst_tarjeta_percepcion Select p.cuenta_id)
            Dim lstCtaGasto = (From g In modEntities.ClsEnumerados.Instancia.lst_Gasto_tipoTodos Where g.pertenece = "GASTOS TARJETA" Select g.cuenta_id)
            Dim lstCtaImpuesto = (From i In modEntities.ClsEnumerados.Instancia.lst_impuesto Where i.tipo = "CREDITO" Select i.cuenta_id)

            ' Detail rows on perception, card expense or credit-type tax accounts are flagged with
            ' sumaAlNeto True.
            Dim lstIdCuentas = lstCtaPercepcion.Union(lstCtaGasto).Union(lstCtaImpuesto).ToList


            Dim procesos = proceso.FillListByProcesosAjustadosIds(drLiq.Select(Function(x) x.proceso_id).ToList, ClsVariablesSesion.Instancia.getConn)

            ' Loads the journal lines of the processes that adjust the settlement processes.
            Dim dlProcesosAjuste = libro_diario.FillListByProcesoIds(procesos.Select(Function(x) x.id).ToList, ClsVariablesSesion.Instancia.getConn)

            ' Attaches each adjusting line's process so the adjustment sum can match
            ' Proceso.proceso_id against the settlement's process id.
            For Each ld In dlProcesosAjuste
                ld.Proceso = procesos.Find(Function(x) x.id = ld.proceso_id)
            Next


            ' The inner joins drop any settlement whose card is missing from lstTarjetas or that
            ' has no journal lines. brutoLiquidacion takes v_ImporteAcreedor only on the line
            ' posted to the card's own account. For example, a settlement with three journal lines
            ' yields three detail rows here.
            Dim rd = (From l In drLiq
                      Join t In lstTarjetas On l.tarjeta_id Equals t.id
                      Join ldl In dlProcesos On l.proceso_id Equals ldl.proceso_id
                      Select New With {
                          .ajusteLiquidacion = 0D,
                          .tarjeta_liquidacion_id = l.id,
                          .nro_liquidacion = l.nro_liquidacion,
                          .fechapago = l.fechapago,
                          .tarjeta_id = l.tarjeta_id,
                          .tarjetaNombre = t.nombre,
                          .cuenta_id = ldl.cuenta_id,
                          .Cuenta_Descripcion = ldl.Cuenta_Descripcion,
                          .debe = ldl.debe,
                          .haber = ldl.haber,
                          .brutoLiquidacion = If(t.cuenta_id = ldl.cuenta_id, ldl.v_ImporteAcreedor, 0D),
                          .sumaAlNeto = lstIdCuentas.Contains(ldl.cuenta_id),
                          .lstcuenta = lstIdCuentas}).ToList.Union(From l In drLiq
                                                                   Join t In lstTarjetas On l.tarjeta_id Equals t.id
                                                                   Select New With {
                                                                       .ajusteLiquidacion = dlProcesosAjuste.FindAll(Function(x) x.Proceso.proceso_id = l.proceso_id And Not (lstCuentas.Contains(x.cuenta_id) Or lstCuentas.Contains(x.Cuenta.madre_id))).Sum(Function(x) x.v_ImporteAcreedor),
                                                                       .tarjeta_liquidacion_id = l.id,
                                                                       .nro_liquidacion = l.nro_liquidacion,
                                                                       .fechapago = l.fechapago,
                                                                       .tarjeta_id = l.tarjeta_id,
                                                                       .tarjetaNombre = t.nombre,
                                                                       .cuenta_id = 0,
                                                                       .Cuenta_Descripcion = "",
                                                                       .debe = 0D,
                                                                       .haber = 0D,
                                                                       .brutoLiquidacion = 0D,
                                                                       .sumaAlNeto = True,
                                                                       .lstcuenta = lstIdCuentas
                                                                   }).ToList

            ' Binds the merged rows to the crosstab, which groups them by card and settlement.
            ctbLiquidaciones.DataSource = rd


        End If


    End Sub


End Class
