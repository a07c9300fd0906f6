Imports modEntities

''' <summary>
''' Informe de Comprobante y Cobranza: the clients' invoices and the receipts that collected them in the
''' period, of a branch (0: every branch), conciliated or not (Nothing: both), of the clients of a province
''' (Nothing: all).
''' </summary>
Public Class rptInformeContador
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Informe de Comprobante y Cobranza")
        ' The session passed in becomes the shared ClsVariablesSesion.Instancia, which CargarDatos
        ' reads for its connection, so it must be set before loading.
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal conciliados As Boolean?, ByVal SucursalID As Integer, ByVal Provincia As provincia)
        Dim Conn = ClsVariablesSesion.Instancia.getConn
        txtFechas.Value = Periodo(desde, hasta) & If(Provincia IsNot Nothing, " - " & Provincia.nombre, "")
        ' With no province every entity passes; otherwise the entity's locality must belong to
        ' that province.
        Dim EnProvincia = Function(e As entidad) Provincia Is Nothing OrElse e.Localidad.provincia_id = Provincia.id
        ' Conciliation goes to the query as the text of True or False, or "AMBOS" when no value is
        ' given. SucursalID = 0 also turns on the all-branches flag.
        Dim Facturas = factura.FillListByParameters(Conn, "", desde, hasta, 0, SucursalID = 0, "CLIENTE", 0, If(conciliados.HasValue, CStr(conciliados.Value), "AMBOS"), True, SucursalID).
            Where(Function(f) EnProvincia(f.Entidad)).
            Select(Function(f) New With {.Tipo = "Comprobante", .Fecha = f.fecha, .Numero = f.tipo_factura & " " & f.tipo & " " & f.nro_factura, .Cliente = f.Entidad.ApeyNom, .Importe = f.v_TotalFactura})
        ' Receipts are filtered in memory, and a test is skipped when its filter is Nothing or 0.
        ' A client id that finds nothing becomes a blank entidad. Importe sums the receipt's
        ' lines, so a receipt with no lines shows 0.
        Dim Recibos = recibo.FillListByFilter(Conn, desde, hasta).
            Where(Function(r) (Not conciliados.HasValue OrElse r.conciliado = conciliados.Value) AndAlso (SucursalID = 0 OrElse r.sucursal_id = SucursalID)).
            Select(Function(r) New With {r, .Cliente = If(PorId(Of entidad)(Conn, "entidad", r.cliente_id), New entidad)}).
            Where(Function(x) EnProvincia(x.Cliente)).
            Select(Function(x) New With {.Tipo = "Cobranza", .Fecha = x.r.fechahora, .Numero = "Re " & x.r.nro_recibo, .Cliente = x.Cliente.ApeyNom, .Importe = x.r.lst_ReciboLinea.Sum(Function(l) l.importe)})
        ' Both projections have the same property names and order, so Concat accepts them. OrderBy
        ' is stable, so on equal dates invoices stay ahead of receipts.
        tblDatos.DataSource = Facturas.Concat(Recibos).OrderBy(Function(x) x.Fecha).ToList
    End Sub

End Class
