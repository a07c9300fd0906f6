' Fills a Telerik report for a transfer of values: a branch header with logo and address, an
' observation line, a crosstab of transfer lines grouped by origin and a crosstab of bank notes.
' CargarDatos must run after construction, once the session instance holds the branch. It stores
' the transfer in transf, which getIndexGlobal reads, and fills lstBilletes before getColumnaB and
' getFilaB are called. Both crosstabs lay cells out four wide, turning an index into a column
' (index Mod 4) and a row (index \ 4).
Option Compare Text
Option Strict On
Partial Public Class rptTransferenciaValores
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents txtDatos As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents pblogo1 As Telerik.Reporting.PictureBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Set in CargarDatos before the line query is materialized by ToList, so getIndexGlobal can
    ''' rank a line against the whole transfer.
    ''' </summary>
    Dim transf As modEntities.transferencia
    ''' <summary>
    ''' Must be assigned before the note projection is enumerated, because getColumnaB and getFilaB
    ''' find positions in this list.
    ''' </summary>
    Dim lstBilletes As New List(Of modEntities.billete)
    Friend WithEvents ctbLineas As Telerik.Reporting.Crosstab
    Friend WithEvents ctbBilletes As Telerik.Reporting.Crosstab
    Friend WithEvents txtObservacion As Telerik.Reporting.TextBox

    Public Sub New()
        MyBase.New()
        'Required By Telerik Reporting Designer
        InitializeComponent()
    End Sub
    Public Sub New(ByVal ClsVarSes As modEntities.ClsVariablesSesion)
        MyBase.New()
        'Required By Telerik Reporting Designer
        InitializeComponent()
        ' Replaces the shared session instance that CargarDatos reads for the branch header.
        modEntities.ClsVariablesSesion.Instancia = ClsVarSes
    End Sub

    Public Sub CargarDatos(ByVal Transferencia As modEntities.transferencia)
        ' Assumes the session branch has its Entidad, Localidad and Provincia loaded, since each
        ' is dereferenced without a check.
        pblogo1.Value = modFunciones.FuncUtiles.Bytes2Image(modEntities.ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtDatos.Value = modEntities.ClsVariablesSesion.Instancia.Sucursal.direccion & " Tel.:" & modEntities.ClsVariablesSesion.Instancia.Sucursal.telefono & vbCrLf
        txtDatos.Value &= modEntities.ClsVariablesSesion.Instancia.Sucursal.Entidad.Localidad.nombre & " - " & modEntities.ClsVariablesSesion.Instancia.Sucursal.Entidad.Localidad.Provincia.nombre

        transf = Transferencia
        Me.DataSource = Transferencia

        ' A blank or whitespace observation gives empty text instead of a bare label.
        txtObservacion.Value = If(String.IsNullOrWhiteSpace(Transferencia.vObservacion), "", "Observaciones: " & Transferencia.vObservacion)

        ' Each group becomes one crosstab row whose amounts are summed over its lines. CAJA rows
        ' use cuenta_id 0, the account's currency symbol and no description. Other rows use "$"
        ' and the account description.
        ctbLineas.DataSource = Transferencia.lst_TransferenciaLinea.GroupBy(
                                    Function(ByVal tl As modEntities.transferencia_linea)
                                        ' Key fields make the anonymous type compare by value, so
                                        ' lines sharing all six values land in one group.
                                        Return New With {Key .cuenta_id = tl.cuenta_id, Key .pago_cuenta_id = tl.pago_cuenta_id, Key .cheque_id = tl.cheque_id, Key .pago_tarjeta_id = tl.pago_tarjeta_id, Key .pago_vale_id = tl.pago_vale_id, Key .vComprobante = tl.vComprobante}
                                    End Function,
                                    Function(ByVal a, ByVal b) New With {Key .cuenta_id = a.cuenta_id, Key .pago_cuenta_id = a.pago_cuenta_id, Key .cheque_id = a.cheque_id, .pago_tarjeta_id = a.pago_tarjeta_id, .pago_vale_id = a.pago_vale_id, .vComprobante = a.vComprobante, .Group = b}
                        ).Select(
                            Function(ByVal a) New With {.tipo = getTipo(a.Group.First), .Group = a.Group}
                        ).Select(
                            Function(ByVal a) New With {
                                .tipo = a.tipo,
                                .cuenta_id = If(a.tipo = "CAJA", 0, a.Group.First.cuenta_id),
                                .total_importe = a.Group.Sum(Function(x) x.importe),
                                .vComprobante = a.Group.First.vComprobante,
                                .total_v_importePeso = a.Group.Sum(Function(x) x.v_importePeso),
                                .v_monedaSimbolo = If(a.tipo = "CAJA", a.Group.First.Cuenta.Moneda.v_Base_o_Moneda.simbolo, "$"),
                                .v_currency = If(a.tipo = "CAJA", "", a.Group.First.v_cuentaDescripcion),
                                .Columna = getColumna(a.Group.First),
                                .Fila = getFila(a.Group.First)
                            }
                        ).ToList

        ' With no note movements an empty list is bound and the note crosstab is hidden.
        If Transferencia.Proceso.lstBilleteMovimiento.Count > 0 Then
            ' OrderBy is stable, so notes of equal denominacion keep their movement order.
            lstBilletes = Transferencia.Proceso.lstBilleteMovimiento.Select(Function(x) x.Billete).ToList.OrderBy(Function(x) x.denominacion).ToList
            ctbBilletes.DataSource = lstBilletes.Select(
                Function(b)
                    Return New With {
                        Key .id = b.id,
                        Key .nro_serie = b.nro_serie,
                        Key .denominacion = b.denominacion,
                        Key .v_BaseOmonedaId = b.v_BaseOmonedaId,
                        Key .v_monedaBaseNombre = b.v_monedaBaseNombre,
                        Key .v_monedaBaseSimbolo = b.v_monedaBaseSimbolo,
                        Key .Columna = getColumnaB(b),
                        Key .Fila = getFilaB(b)}
                End Function
            ).ToList
        Else
            ctbBilletes.DataSource = New List(Of modEntities.billete)
            ctbBilletes.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Checks run in a fixed order: a line with a cheque is CHEQUES even if it also has a card or
    ''' voucher id. A line with none of these ids above zero is CAJA.
    ''' </summary>
    Private Function getTipo(ByVal tl As modEntities.transferencia_linea) As String
        If tl.cheque_id > 0 Then
            Return "CHEQUES"
        ElseIf tl.pago_tarjeta_id > 0 Then
            Return "CUPONES"
        ElseIf tl.pago_vale_id > 0 Then
            Return "CONVENIOS"
        Else
            Return "CAJA"
        End If
    End Function
    ''' <summary>
    ''' Gives the line's index in the full list ordered by card (1), cheque (2), voucher (3),
    ''' payment account (4), other (5), then cuenta_id. A missing id gives -1. A grouped row is
    ''' placed by the index of its first line.
    ''' </summary>
    Private Function getIndexGlobal(ByVal tl As modEntities.transferencia_linea) As Integer
        Return transf.lst_TransferenciaLinea.OrderBy(Function(x) If(x.pago_tarjeta_id > 0, 1, If(x.cheque_id > 0, 2, If(x.pago_vale_id > 0, 3, If(x.pago_cuenta_id > 0, 4, 5)))) _
                                    ).ThenBy(Function(x) x.cuenta_id).ToList.FindIndex(Function(x) x.id = tl.id)
    End Function
    ''' <summary>
    ''' Example: global index 6 gives column 2 (6 Mod 4) and getFila gives row 1 (6 \ 4).
    ''' </summary>
    Private Function getColumna(ByVal tl As modEntities.transferencia_linea) As Integer
        Return getIndexGlobal(tl) Mod 4
    End Function
    Private Function getFila(ByVal tl As modEntities.transferencia_linea) As Integer
        Return getIndexGlobal(tl) \ 4
    End Function
    ''' <summary>
    ''' The index is taken only among notes of the same currency, so each currency starts again at
    ''' column 0, row 0. Example: the fifth note of a currency has index 4, which gives column 0 and
    ''' row 1.
    ''' </summary>
    Private Function getColumnaB(ByVal b As modEntities.billete) As Integer
        Return lstBilletes.FindAll(Function(x) x.v_BaseOmonedaId = b.v_BaseOmonedaId).IndexOf(b) Mod 4
    End Function
    Private Function getFilaB(ByVal b As modEntities.billete) As Integer
        Return lstBilletes.FindAll(Function(x) x.v_BaseOmonedaId = b.v_BaseOmonedaId).IndexOf(b) \ 4
    End Function
End Class
