' Fills a supplier payment-order report. CargarDatos takes one orden_pago, sets the header texts,
' and turns its payments, withholdings, advances and banknotes into row lists for the crosstabs.
' It then sets the total. The private helpers check, for each payment, which linked record holds
' data (cheque, journal entry, account or card), always in the same order. The banknote field is
' shared with the grid-position helpers, so it must be filled before the banknote rows are built.
' Option Compare Text makes every = and <> string comparison below ignore case.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing
Imports modFunciones.FuncUtiles
Imports modEntities
Imports modEstilos
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Imports Telerik.Reporting.XmlSerialization

Partial Public Class rptOrdenPagoProv
    Inherits Telerik.Reporting.Report

    Friend WithEvents ctbLineas As Telerik.Reporting.Crosstab
    Friend WithEvents pbxLogo1 As Telerik.Reporting.PictureBox
    Friend WithEvents txtComprobante As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtRazonSocial As Telerik.Reporting.TextBox
    Friend WithEvents ctbValores As Telerik.Reporting.Crosstab
    Friend WithEvents ctbLetras As Telerik.Reporting.Crosstab
    Friend WithEvents txtTitTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox
    Friend WithEvents ctbBilletes As Telerik.Reporting.Crosstab
    Friend WithEvents ctbAnticipos As Telerik.Reporting.Crosstab
    Friend WithEvents ctbBilletes2 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Banknotes taken from the order's process movements. getColumnaB and getFilaB look up
    ''' positions in this list, so it stays empty when there are no movements.
    ''' </summary>
    Dim lstBilletes As New List(Of billete)

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Call this after construction and before rendering. The logo and branch number come from the
    ''' current session's branch, not from the order.
    ''' </summary>
    Public Sub CargarDatos(OrdenPago As orden_pago)
        pbxLogo1.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Dim fecha_actual As Date = ClsMain.FechaHora
        txtImpresion.Value = "Impresión: " & fecha_actual.ToShortDateString & " " & fecha_actual.ToShortTimeString
        txtComprobante.Value = "Nro: " & CerosAIzq(ClsVariablesSesion.Instancia.Sucursal.nro, 4, "0", True) & "-" & CerosAIzq(OrdenPago.nro_orden, 8, "0", True)

        txtRazonSocial.Value = "Proveedor: " & OrdenPago.Proveedor.razon_social & " - Legajo: " & OrdenPago.Proveedor.legajo
        ctbLineas.DataSource = OrdenPago.lst_OrdenPagoLinea
        If OrdenPago.Proceso.lstBilleteMovimiento.Count > 0 Then
            ' Keeps the order of the movements, which sets each banknote's grid position later on.
            lstBilletes = OrdenPago.Proceso.lstBilleteMovimiento.Select(Function(x) x.Billete).ToList
        End If

        'CARGA VALORES
        Dim lst_Valores = OrdenPago.lst_PagoProv.Where(
            Function(p) p.Forma_pago.tipo.ToUpper <> "ANTICIPO"
            ).Select(
            Function(p) New With
            {
                .Id = p.forma_pago_id,
                .Campo = "PAGO",
                .Descripcion = p.Forma_pago.nombre,
                .Observacion = p.Forma_pago.Moneda.v_Base_o_Moneda.simbolo,
                .Entero = p.importe,
                .Concepto = getOtroId(p),
                .Detalle = getDetalleOtro(p),
                .Observacion2 = getDetallePago(p),
                .Entero2 = p.id
            }).ToList

        ' Withholding rows use the same property names, order and types as the payment rows, so
        ' both lists are one anonymous type and can be merged for ctbValores.
        Dim lst_Retenciones = OrdenPago.lst_OrdenPagoRetencion.Select(
            Function(r) New With
            {
                .Id = r.orden_pago_id,
                .Campo = "RETENCION",
                .Descripcion = r.Retencion.nombre,
                .Observacion = "$",
                .Entero = r.importe_retenido,
                .Concepto = Str(r.orden_pago_id),
                .Detalle = "Retenciones:",
                .Observacion2 = r.nro_retencion,
                .Entero2 = r.retencion_id
            }).ToList
        ' The anonymous types have no Key properties, so in VB they compare by reference and Union
        ' drops no rows: every payment and every withholding appears.
        ctbValores.DataSource = lst_Valores.Union(lst_Retenciones).ToList

        ' Advances are the payments excluded from lst_Valores. Each row keeps its payment method's
        ' orden value in entero3 for the crosstab.
        Dim lst_Anticipos = OrdenPago.lst_PagoProv.Where(
            Function(p) p.Forma_pago.tipo.ToUpper = "ANTICIPO"
            ).Select(
            Function(p) New With {
                .entero = p.id,
                .entero2 = p.forma_pago_id,
                .cadena1 = p.Forma_pago.nombre,
                .cadena2 = p.Forma_pago.Moneda.v_Base_o_Moneda.simbolo,
                .decimall = p.importe,
                .entero3 = p.Forma_pago.orden
            }).ToList

        ctbAnticipos.DataSource = lst_Anticipos
        ' With no advances the crosstab is hidden, so it shows no empty block.
        If lst_Anticipos.Count = 0 Then
            ctbAnticipos.Visible = False
        End If

        If lstBilletes.Count > 0 Then
            ctbBilletes.DataSource = lstBilletes.Select(
           Function(b) New With
           {
               .id = b.id,
               .nro_serie = b.nro_serie,
               .denominacion = b.denominacion,
               .v_BaseOmonedaId = b.v_BaseOmonedaId,
               .v_monedaBaseNombre = b.v_monedaBaseNombre,
               .v_monedaBaseSimbolo = b.v_monedaBaseSimbolo,
               .columna = getColumnaB(b),
               .fila = getFilaB(b)
               }).ToList
        Else
            ' An empty source is still assigned so the crosstab has data to bind, and both
            ' banknote crosstabs are hidden.
            ctbBilletes.DataSource = New List(Of billete)
            ctbBilletes.Visible = False
            ctbBilletes2.Visible = False
        End If

        ' ctbBilletes2 takes over the same rows and position. ctbBilletes is then hidden in every
        ' case, so ctbBilletes2 is the only one shown, and only when there are banknotes.
        ctbBilletes2.DataSource = ctbBilletes.DataSource
        ctbBilletes2.Top = ctbBilletes.Top
        ctbBilletes.Visible = False

        ' Groups non-advance payments by payment method. importePeso adds up the methods whose
        ' moneda_id is 1 as they are. Otherwise it adds v_APagarPeso from the process entries
        ' marked reg_real. Example: two payments of 100 and 50 in a method with moneda_id 1 give
        ' idecimall 150 and importePeso 150.
        Dim lst_Cheques = (
            From pp In OrdenPago.lst_PagoProv
            Where pp.Forma_pago.tipo <> "ANTICIPO"
            Group By pp.forma_pago_id Into pp = Group
            Select New With
            {
                .ientero = pp.First.forma_pago_id,
                .icadena = pp.First.Forma_pago.nombre,
                .idecimall = pp.Sum(Function(x) x.importe),
                .importePeso = If(pp.First.Forma_pago.moneda_id <> 1, pp.Sum(Function(x) x.lst_PagoProvProceso.FindAll(Function(y) y.reg_real).Sum(Function(y) y.v_APagarPeso)), pp.Sum(Function(x) x.importe))
            }).ToList

        ctbLetras.DataSource = lst_Cheques


        ' Grand total is the grouped importePeso plus all withholdings, shown in the current
        ' culture's currency format. Example: 150 in payments and 20 withheld shows 170.
        txtTotal.Value = String.Format("{0:c}", lst_Cheques.Sum(Function(x) x.importePeso) + OrdenPago.lst_OrdenPagoRetencion.Sum(Function(x) x.importe_retenido))

        ' If any payment uses a currency whose base id is not 1, the title marks the total as an
        ' equivalent amount.
        If OrdenPago.lst_PagoProv.Exists(Function(x) x.Forma_pago.Moneda.v_Base_o_Moneda.id <> 1) Then
            txtTitTotal.Value = "Total equivalente a:"
        End If
    End Sub

    ''' <summary>
    ''' Picks an identifier from the first linked record with a positive id: cheque, then journal
    ''' entry, then account, then card, else 0. Own cheques give their bank account id, other
    ''' cheques their bank. Numeric results become strings through Option Strict Off.
    ''' </summary>
    Private Function getOtroId(pp As pago_prov) As String
        If pp.ChequeMovimiento.id > 0 Then
            If pp.ChequeMovimiento.Cheque.pertenece = "PROPIO" Then
                Return (pp.ChequeMovimiento.Cheque.banco_sucursal_cuenta_id)
            Else
                Return pp.ChequeMovimiento.Cheque.banco
            End If
        ElseIf pp.libro_diario_id > 0 Then
            Return pp.libro_diario_id
        ElseIf pp.Pago_prov_cuenta.id > 0 Then
            Return pp.Pago_prov_cuenta.id
        ElseIf pp.PagoProvTarjeta.id > 0 Then
            Return pp.PagoProvTarjeta.tarjeta_plastico_id
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Uses the same cheque-then-card order. Journal and account payments, like unlinked ones, get
    ''' the "Detalle:" label.
    ''' </summary>
    Private Function getDetalleOtro(pp As pago_prov) As String
        If pp.ChequeMovimiento.id > 0 Then
            Return pp.ChequeMovimiento.Cheque.v_Banco
        ElseIf pp.PagoProvTarjeta.id > 0 Then
            Return pp.PagoProvTarjeta.TarjetaPlastico.vNroDescripcion
        Else
            Return "Detalle:"
        End If
    End Function

    ''' <summary>
    ''' Cheques give the number with the due date in parentheses, and journal entries give the
    ''' process voucher plus the short due date. Unlinked payments give an empty string.
    ''' </summary>
    Private Function getDetallePago(pp As pago_prov) As String
        If pp.ChequeMovimiento.id > 0 Then
            Dim ch = pp.ChequeMovimiento.Cheque
            Return ch.nro_cheque & " (" & ch.vencimiento & ")"
        ElseIf pp.libro_diario_id > 0 Then
            Return pp.LibroDiario.Proceso.comprobante & " " & pp.LibroDiario.vencimiento.ToShortDateString
        ElseIf pp.Pago_prov_cuenta.id > 0 Then
            Return pp.v_Detalle
        ElseIf pp.PagoProvTarjeta.id > 0 Then
            Return pp.PagoProvTarjeta.vDetalleCupon
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Because it is Shared, it needs no report instance. It returns Numero2Letras's text for the
    ''' amount.
    ''' </summary>
    Public Shared Function getLetras(importe As Decimal) As String
        Return Numero2Letras(importe)
    End Function

    ''' <summary>
    ''' Index of the banknote among those of the same currency, modulo 4, which gives a four-column
    ''' grid. Example: index 5 goes to column 1.
    ''' </summary>
    Private Function getColumnaB(b As billete) As Integer
        Return lstBilletes.FindAll(Function(x) x.v_BaseOmonedaId = b.v_BaseOmonedaId).IndexOf(b) Mod 4
    End Function

    ''' <summary>
    ''' Same index divided by 4 with integer division. Example: index 5 goes to row 1, so together
    ''' with getColumnaB each currency fills its own grid row by row.
    ''' </summary>
    Private Function getFilaB(b As billete) As Integer
        Return lstBilletes.FindAll(Function(x) x.v_BaseOmonedaId = b.v_BaseOmonedaId).IndexOf(b) \ 4
    End Function

End Class
