' Builds a sales and collections summary report for a date range. CargarDatos fills the header,
' then loads invoices, their payments and card payments, plus receipts and their payments, and
' binds joined rows to three crosstabs. All data access goes through the shared
' ClsVariablesSesion.Instancia, so the session-taking constructor, or earlier code, must set it
' before CargarDatos runs.
Imports System.ComponentModel
Imports modEntities
Imports modFunciones

Partial Public Class rptResumenVenta

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Replaces the shared session instance, so every other user of ClsVariablesSesion.Instancia
    ''' sees this session afterwards.
    ''' </summary>
    Sub New(ClsVarSesion As modEntities.ClsVariablesSesion)
        MyBase.New()
        InitializeComponent()
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    Public Sub CargarDatos(desde As DateTime, hasta As DateTime)

        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        txtImpresion.Value = "Fecha de Impresión :" + ClsVariablesSesion.Instancia.FechaHoy.ToShortDateString
        ' Uses += so the range and currency note are appended after any text the box already
        ' holds.
        txtFechas.Value += "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbCrLf
        txtFechas.Value += "Los valores están expresados en Pesos e incluyen IVA"

        Dim facturas As New List(Of factura)
        Dim pagos As New List(Of pago)
        Dim recibos As New List(Of recibo)
        Dim pagos_tarjeta As New List(Of pago_tarjeta)

        '1. Estadística de Ventas por Sucursal y Forma de Pago
        facturas = factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, , desde, hasta)
        ' Payments are looked up only for the loaded invoice ids, and card payments only for those
        ' payments, so the three lists stay consistent with each other.
        pagos = pago.FillListByFacturaIds(facturas.Select(Function(f) f.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
        pagos_tarjeta = pago_tarjeta.FillListByPagoIds(pagos.Select(Function(p) p.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

        ' An inner join, so invoices with no payment row do not appear, and an invoice paid two
        ' ways gives two rows. ToList fixes the result before pagos is reused below.
        Crosstab1.DataSource = (From f As factura In facturas
                                Join p As pago In pagos
                                    On f.id Equals p.factura_id
                                Select New With {Key .sucursal_id = f.sucursal_id, Key .forma_pago_id = p.forma_pago_id, Key .sucursal = f.Sucursal.descripcion, Key .pago_nombre = p.Forma_pago.nombre, Key .importe = p.importe}).ToList

        'Orden por Sucursal, Plan de Tarjeta y Forma de pago
        Crosstab3.DataSource = (From ff As factura In facturas
                                Join pp As pago In pagos
                                    On ff.id Equals pp.factura_id
                                Join pt As pago_tarjeta In pagos_tarjeta
                                    On pp.id Equals pt.pago_id
                                Select New With {Key .sucursal_id = ff.sucursal_id,
                                                 Key .tarjeta_cobro_id = pt.tarjeta_cobro_id,
                                                 Key .cuota = pt.Tarjeta_Cobro.cuota,
                                                 Key .tarjeta_id = pt.Tarjeta_Cobro.tarjeta_id,
                                                 Key .nombre_tarjeta = pt.Tarjeta_Cobro.Tarjeta.nombre,
                                                 Key .forma_pago_id = pp.forma_pago_id,
                                                 Key .sucursal = ff.Sucursal.descripcion,
                                                 Key .forma_pago = pp.Forma_pago.nombre,
                                                 Key .importe = pp.importe}).ToList

        ' With three or more column groups, for example, the page switches to landscape.
        If Crosstab1.ColumnGroups.Count > 2 Then
            PageSettings.Landscape = True
        End If

        '2. Estadística de Cobranzas por Sucursal y Forma de Pago
        pagos.Clear()
        recibos = recibo.FillListByFilter(ClsVariablesSesion.Instancia.getConn, desde, hasta)
        ' pagos now holds receipt payments; the crosstabs bound above keep their own materialized
        ' lists.
        pagos = pago.FillListByReciboIds(recibos.Select(Function(r) r.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
        Crosstab2.DataSource = (From r As recibo In recibos
                                Join p As pago In pagos
                                    On r.id Equals p.recibo_id
                                Select New With {Key .sucursal_id = r.sucursal_id, Key .forma_pago_id = p.forma_pago_id, Key .sucursal = r.Sucursal.descripcion, Key .pago_nombre = p.Forma_pago.nombre, Key .importe = p.importe}).ToList


        ' Landscape is only ever turned on here, so whichever crosstab triggers it keeps it on.
        If Crosstab2.ColumnGroups.Count > 2 Then
            PageSettings.Landscape = True
        End If

    End Sub

End Class
