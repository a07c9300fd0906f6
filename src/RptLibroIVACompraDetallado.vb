' Builds the detailed purchase VAT ledger report from rows loaded through ClsLibroIva. CargarDatos
' must run before binding: it fills the header, offers the parAgrupar choices (default True),
' loads the rows into lst and stores hasta and TotalNeto. ItemDataBinding then reads those fields,
' the chosen parAgrupar value and the ClsEnumerados lookup lists to build the flat rows bound to
' ctbLibroIva. Because lst stays Nothing until CargarDatos runs, binding depends on that call
' order.
Option Compare Text

Imports modEntities
Imports modFunciones

Partial Public Class RptLibroIVACompraDetallado
    Inherits Telerik.Reporting.Report

    Private cls As New ClsLibroIva
    Private lst As IList
    Private TotalNeto As Decimal
    ''' <summary>
    ''' End date of the period; grouped rows show it as their vencimiento.
    ''' </summary>
    Private hasta As Date

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' Replaces the shared session instance, so the logo and company name read in CargarDatos come
    ''' from the given session.
    ''' </summary>
    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        Me.InitializeComponent()
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    ''' <summary>
    ''' Item for the parAgrupar choice list: id is the bound Boolean value and valor the text shown.
    ''' </summary>
    Private Class Dato
        Public Property id As Boolean
        Public Property valor As String
        Public Sub New(ByVal i As Boolean, ByVal val As String)
            id = i
            valor = val
        End Sub
    End Class


    Public Sub CargarDatos(desde As Date, hasta As Date)

        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtFechas.Value = "Período: " + String.Format("{0:MMMM yyyy}", desde)

        ' The end month is appended only when FirstDay differs for the two dates; otherwise the
        ' period shows a single month.
        If cls.FirstDay(desde) <> cls.FirstDay(hasta) Then
            txtFechas.Value += (" - " + String.Format("{0:MMMM yyyy}", hasta))
        End If

        Dim Fecha As Date = ClsMain.FechaHora
        txtImpresion.Value = "Impresión: " + Fecha.ToShortDateString + " " + Fecha.ToShortTimeString()
        Me.Name = "LIBRO IVA COMPRA " + ClsVariablesSesion.Instancia.Empresa.razonsocial

        Me.hasta = hasta

        Dim lst_grupos As New List(Of Dato)

        lst_grupos.Add(New Dato(True, "SI"))
        lst_grupos.Add(New Dato(False, "NO"))

        With Me.ReportParameters("parAgrupar").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lst_grupos
        End With

        ' Grouping starts switched on; the user's choice is read again at binding time.
        Me.ReportParameters("parAgrupar").Value = True

        cls.BuscarLibroIvaReporte(desde, hasta, True)

        lst = cls.getSource(Nothing)

        ' Only the first row of each proceso_id counts, so a process split over several rows adds
        ' its net once: rows (5, 100.4), (5, 100.4), (7, 50) give 100.4 + 50 = 150.4.
        TotalNeto = lst.Cast(Of Object).GroupBy(Function(l) l.proceso_id, Function(proceso_id, a) New With {proceso_id, .Group = a}).Select(Function(a) a.Group.First()).Sum(Function(x) CDec(x.neto))

        ' An empty result only warns: the report still binds an empty list, and TotalNeto is 0.
        If lst.Count = 0 Then
            MessageBox.Show("No se han encontrado datos en este período de tiempo", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    ''' <summary>
    ''' Runs when the report is bound, so the parAgrupar value read here is the one chosen by the
    ''' user rather than the default from CargarDatos.
    ''' </summary>
    Private Sub RptLibroIVACompra_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        Dim processingReport = CType(sender, Telerik.Reporting.Processing.Report)
        ' Lookup lists: bank branch ids decide bank grouping, tax account ids the impuesto column
        ' and cost centres the vCentroCostos text.
        Dim lst_banco_suc_ids As List(Of Integer) = ClsEnumerados.Instancia.lst_banco_sucursal.Select(Function(x) x.banco_sucursal_id).ToList
        Dim lst_tarjeta_ids As List(Of Integer) = ClsEnumerados.Instancia.lst_tarjeta.Select(Function(x) x.cuenta_id).ToList
        Dim lst_impuestos = ClsEnumerados.Instancia.lst_impuesto.Select(Function(x) x.cuenta_id).Distinct.ToList
        Dim lst_centro_costos = ClsEnumerados.Instancia.lstCentroCostos

        ' A row goes to the neto column only when its entity is not exempt, so each amount lands
        ' in neto or exento. The impuesto column is checked on its own. Grouped rows take the end
        ' date and, as proceso_id, their entity or card instead of the process.
        ctbLibroIva.DataSource = lst.Cast(Of Object).Select(Function(l) New With {
                                        .totNeto = TotalNeto,
                                        l,
                                        .agruparBanco = processingReport.Parameters("parAgrupar").Value AndAlso lst_banco_suc_ids.Contains(l.entidad_id),
                                        .agruparTarjeta = processingReport.Parameters("parAgrupar").Value AndAlso l.tarjeta_id > 0,
                                        .esNeto = cls.esNeto(l.cuenta_id),
                                        .esExento = cls.esExento(l.entidad_id),
                                        .esImpuesto = lst_impuestos.Contains(l.cuenta_id)
                                        }).Select(Function(x) New With {
                                            x.totNeto,
                                            .id = x.l.libro_diario_id,
                                            .proceso_id = If(x.agruparBanco, x.l.entidad_id, If(x.agruparTarjeta, x.l.tarjeta_id, x.l.proceso_id)),
                                            .cuenta_id = x.l.cuenta_id,
                                            .Cuenta_Descripcion = x.l.Cuenta_Descripcion.Replace("CREDITO", "").Replace("FISCAL", ""),
                                            .vCentroCostos = If(lst_centro_costos.Exists(Function(cc) cc.entidad_id = x.l.Ld.entidad_id), lst_centro_costos.Find(Function(cc) cc.entidad_id = x.l.Ld.entidad_id).nombre, ""),
                                            .vencimiento = If(x.agruparBanco Or x.agruparTarjeta, hasta, x.l.vencimiento),
                                            .comprobante = If(x.agruparTarjeta, "", x.l.comprobante),
                                            x.l.vEntidad,
                                            .cuil = x.l.vCuil,
                                            .neto = If(x.esNeto And Not x.esExento, x.l.Importe, 0D),
                                            .exento = If(x.esExento, x.l.Importe, 0D),
                                            .impuesto = If(x.esImpuesto, x.l.Importe, 0D),
                                            x.l.orden
                                        }).ToList


    End Sub

End Class
