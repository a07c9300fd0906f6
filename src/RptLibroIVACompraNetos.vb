Imports modEntities

''' <summary>Libro Iva Compra Netos: for each purchase and credit tax of the period, the tax and the net it was charged on (tax × 100 / rate).</summary>
Public Class RptLibroIVACompraNetos
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Libro Iva Compra Netos")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date)
        txtFechas.Value = Periodo(desde, hasta)
        ' Each CREDITO tax account keeps only its first row, and the query drops rates of zero, so
        ' the division by valor below never divides by zero.
        Dim Tasas = Mapeo.Tabla(ClsVariablesSesion.Instancia.getConn, "SELECT cuenta_id, nombre, valor FROM impuesto WHERE tipo=@p0 AND valor>0", "CREDITO").Rows.Cast(Of DataRow).
            GroupBy(Function(r) CInt(r("cuenta_id"))).ToDictionary(Function(g) g.Key, Function(g) g.First)
        ' Entries on accounts with no rate are dropped. The rest are grouped by process and
        ' account, giving one line per voucher and tax whose Iva is the sum of v_ImporteAcreedor.
        ' Date, voucher and supplier come from the group's first entry. Iva 21 at rate 21 gives
        ' Neto 21 × 100 / 21 = 100, and 10.5 at 10.5 also gives 100.
        tblDatos.DataSource = (From l In oLibroDiario.FillIvaCompra(desde, hasta)
                               Where Tasas.ContainsKey(l.cuenta_id)
                               Group l By l.proceso_id, l.cuenta_id Into Group
                               Let Tasa = Tasas(cuenta_id)
                               Let Iva = Group.Sum(Function(x) x.v_ImporteAcreedor)
                               Select Fecha = Group.First.vencimiento.ToShortDateString, Comprobante = Group.First.comprobante,
                                      Proveedor = Group.First.Entidad.ApeyNom, Impuesto = CStr(Tasa("nombre")), Alicuota = CDec(Tasa("valor")),
                                      Neto = Math.Round(Iva * 100 / CDec(Tasa("valor")), 2), Iva).ToList
    End Sub

End Class
