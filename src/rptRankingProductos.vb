Imports modEntities

''' <summary>Ranking de Productos: the products sold in the period, by the number of sales, to the clients of the chosen categories.</summary>
Public Class rptRankingProductos
    Inherits RptListado

    Public Sub New(ByVal ClsVarSes As ClsVariablesSesion)
        MyBase.New("Ranking de Productos")
        ClsVariablesSesion.Instancia = ClsVarSes
    End Sub

    ''' <summary>The filters are oProductos.FillVendidos's: rubros (Nothing: all), brand, branch (0: the company's) and client categories.</summary>
    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal lstRubro As List(Of rubro), ByVal Marca As String, ByVal SucursalID As Integer, ByVal lstClienteCat As List(Of cliente_categoria))
        txtFechas.Value = Periodo(desde, hasta)
        Dim Vendidos = oProductos.FillVendidos(desde.Date, hasta.Date.AddDays(1).AddSeconds(-1), lstRubro, Marca, SucursalID, lstClienteCat)
        tblDatos.DataSource = (From v In Vendidos
                               Group v By v.id Into Grupo = Group
                               Select Codigo = Grupo.First.cod_bar, Producto = Grupo.First.descripcion, Ventas = Grupo.Count,
                                      Clientes = Grupo.Select(Function(x) x.entidad_id).Distinct.Count) _
                               .OrderByDescending(Function(r) r.Ventas).ThenBy(Function(r) r.Producto).ToList
    End Sub

End Class
