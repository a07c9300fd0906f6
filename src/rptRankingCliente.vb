Imports MySql.Data.MySqlClient
Imports modEntities

''' <summary>Ranking de Clientes: the clients' sales of the period, net of their credit notes, the largest first.</summary>
Public Class rptRankingCliente
    Inherits RptListado

    Public Sub New()
        MyBase.New("Ranking de Clientes")
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date)
        txtFechas.Value = Periodo(desde, hasta)
        tblDatos.DataSource = FacturaAuxiliar.FillListByDesdeHasta(desde, hasta, ClsVariablesSesion.Instancia.getConn).OrderByDescending(Function(f) f.totalFc + f.totalNC).ToList
    End Sub

    ''' <summary>A client's sales of a period: its invoices, its credit notes (as negative amounts) and its last purchase.</summary>
    Public Class FacturaAuxiliar
        Public Property cliente As String
        Public Property zona As String
        Public Property usuario As String
        Public Property ultimaCompra As Date
        Public Property cantidadFactura As Integer
        Public Property totalFc As Decimal
        Public Property cantidadNC As Integer
        Public Property totalNC As Decimal

        ''' <summary>
        ''' One row a client with sales (invoices, debit and credit notes not cancelled) from desde to hasta;
        ''' its zone is its first branch's, its salesperson the one of its last sale.
        ''' </summary>
        Public Shared Function FillListByDesdeHasta(ByVal desde As Date, ByVal hasta As Date, ByVal Conn As MySqlConnection) As List(Of FacturaAuxiliar)
            Return Mapeo.Consultar(Of FacturaAuxiliar)(Conn,
                "SELECT CONCAT_WS(', ', NULLIF(e.apellido, ''), NULLIF(e.nombre, '')) AS cliente," &
                " IFNULL((SELECT z.nombre FROM cliente_sucursal cs JOIN zona z ON z.id = cs.zona_id WHERE cs.cliente_id = f.entidad_id ORDER BY cs.id LIMIT 1), '') AS zona," &
                " IFNULL((SELECT CONCAT_WS(', ', NULLIF(u.apellido, ''), NULLIF(u.nombre, '')) FROM factura fu JOIN entidad u ON u.id = fu.usuario_id WHERE fu.entidad_id = f.entidad_id AND fu.tipo_factura IN ('VENTA', 'NOTA DE DEBITO', 'NOTA DE CREDITO') AND fu.anulado = 0" &
                " AND DATE(fu.fecha) BETWEEN @p0 AND @p1 ORDER BY fu.fecha DESC, fu.id DESC LIMIT 1), '') AS usuario," &
                " MAX(f.fecha) AS ultimaCompra, SUM(f.tipo_factura <> 'NOTA DE CREDITO') AS cantidadFactura," &
                " SUM(IF(f.tipo_factura <> 'NOTA DE CREDITO', t.total, 0)) AS totalFc, SUM(f.tipo_factura = 'NOTA DE CREDITO') AS cantidadNC," &
                " -SUM(IF(f.tipo_factura = 'NOTA DE CREDITO', t.total, 0)) AS totalNC" &
                " FROM factura f JOIN entidad e ON e.id = f.entidad_id" &
                " JOIN (SELECT factura_id, SUM(cantidad * precio - bonificacion) AS total FROM factura_linea GROUP BY factura_id) t ON t.factura_id = f.id" &
                " WHERE f.tipo_factura IN ('VENTA', 'NOTA DE DEBITO', 'NOTA DE CREDITO') AND f.anulado = 0 AND DATE(f.fecha) BETWEEN @p0 AND @p1" &
                " GROUP BY f.entidad_id, e.apellido, e.nombre",
                desde.Date, hasta.Date)
        End Function
    End Class

End Class
