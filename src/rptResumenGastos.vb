Imports modEntities

''' <summary>
''' Gastos (resumen por centro de costos): the expenses of the session's branch in the period, those of the expense
''' vouchers and those of the purchase invoices, net of VAT, added up by cost center and account.
''' </summary>
Public Class rptResumenGastos
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Resumen de Gastos por Centro de Costos")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal conciliados As Boolean?, ByVal regReal As Boolean?)
        Dim Conn = ClsVariablesSesion.Instancia.getConn
        Dim SucursalId = ClsVariablesSesion.Instancia.Sucursal.id
        txtFechas.Value = Periodo(desde, hasta)
        Dim Centros = ClsEnumerados.Instancia.lstCentroCostos
        Dim Nombre = Function(cc As centro_costo) If(cc Is Nothing, "SIN DEFINIR", cc.nombre)
        Dim Gastos = gasto_linea.FillListByFilter(Conn, desde, hasta, SucursalId, conciliados).
            Select(Function(gl) New With {.CentroCosto = Nombre(Centros.Find(Function(c) c.id = gl.centro_costo_id)), .Cuenta = gl.Gasto_tipo.Cuenta.descripcion, .Importe = gl.vImporteSinIva * gl.cantidad})
        Dim Facturas = factura_linea.FillListGastos(Conn, desde, hasta, SucursalId, If(conciliados.HasValue, If(conciliados.Value, "SI", "NO"), "AMBOS"), regReal, False, False, False).
            Select(Function(fl) New With {.CentroCosto = Nombre(Centros.Find(Function(c) c.entidad_id = fl.entidad_id AndAlso fl.entidad_id > 0)), .Cuenta = fl.Gasto_tipo.Cuenta.descripcion, .Importe = fl.Moneda.Cotizar(fl.v_PrecioSinIva) * fl.cantidad})
        tblDatos.DataSource = (From x In Gastos.Concat(Facturas) Group x By x.CentroCosto, x.Cuenta Into g = Group Order By CentroCosto, Cuenta
                               Select New With {.CentroCosto = CentroCosto, .Cuenta = Cuenta, .Importe = g.Sum(Function(y) y.Importe)}).ToList
    End Sub

End Class
