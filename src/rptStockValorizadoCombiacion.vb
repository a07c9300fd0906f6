Imports modEntities

''' <summary>
''' Stock Valorizado of a combination of branch and deposit (0 for all): per product of the categories
''' given (all when Nothing), the units in stock there and their value at the product's gross cost.
''' </summary>
Public Class rptStockValorizadoCombiacion
    Inherits RptListado

    Public Sub New()
        MyBase.New("Stock Valorizado")
    End Sub

    ''' <summary>
    ''' The category list, branch id and deposit id all use "none or 0 means all", checked inside
    ''' the query.
    ''' </summary>
    Public Sub CargarDatos(ByVal LstRubro As List(Of rubro), ByVal IncluirSinStock As Boolean, ByVal sucursalId As Integer, ByVal depositoId As Integer)
        ' Nothing becomes an empty list, so @p2 (the count) is 0 and the category filter is
        ' skipped.
        If LstRubro Is Nothing Then LstRubro = New List(Of rubro)
        Dim Suc = ClsEnumerados.Instancia.lst_Sucursal.Find(Function(s) s.id = sucursalId)
        Dim Dep = ClsEnumerados.Instancia.lst_Deposito.Find(Function(d) d.id = depositoId)
        ' The deposit filter sits in the LEFT JOIN's ON clause, so products with no stock there
        ' still appear with quantity 0, and HAVING @p4 keeps them only when IncluirSinStock is
        ' set. Deposits without a sector pass only when the branch is 0. Cost is the latest "COSTO
        ' BRUTO" entry, ordered by date and then id, or 0 if there is none. For example, 4 units
        ' at 25.50 are valued at 102.
        Cargar("Sucursal: " & If(Suc Is Nothing, "(TODAS)", Suc.nombre) & " - Depósito: " & If(Dep Is Nothing, "(TODOS)", Dep.nombre),
               "SELECT x.*, x.Cantidad * x.Costo AS Valorizado FROM (SELECT p.descripcion AS Producto, IFNULL(r.descripcion, '') AS Rubro," &
               " IFNULL(SUM(pc.cantidad), 0) AS Cantidad, IFNULL((SELECT k.importe FROM producto_calculo k JOIN tipo_producto_calculo t ON t.id = k.tipo_producto_calculo_id" &
               " WHERE k.producto_id = p.id AND t.tipo = 'COSTO BRUTO' ORDER BY k.fecha DESC, k.id DESC LIMIT 1), 0) AS Costo" &
               " FROM producto p LEFT JOIN rubro r ON r.id = p.rubro_id LEFT JOIN " & producto_stk.EXISTENCIAS & " pc ON pc.producto_id = p.id AND pc.deposito_id IN" &
               " (SELECT d.id FROM deposito d LEFT JOIN sector s ON s.id = d.sector_id WHERE (@p0 = 0 OR s.sucursal_id = @p0) AND (@p1 = 0 OR d.id = @p1))" &
               " WHERE p.baja = 0 AND (@p2 = 0 OR p.rubro_id IN (@p3))" &
               " GROUP BY p.id, p.descripcion, r.descripcion HAVING @p4 OR IFNULL(SUM(pc.cantidad), 0) <> 0) x ORDER BY Rubro, Producto",
               sucursalId, depositoId, LstRubro.Count, LstRubro.Select(Function(r) r.id).ToList, IncluirSinStock)
    End Sub

End Class
