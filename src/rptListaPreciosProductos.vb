Imports modEntities

''' <summary>Lista de Precios de Productos: the active products by category, with their brand, their retail and wholesale prices.</summary>
Public Class rptListaPreciosProductos
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Lista de Precios de Productos")
        ' The session becomes the shared instance, which CargarDatos reads for its connection and
        ' print time.
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos()
        Dim Productos = producto.FillListByFilter(ClsVariablesSesion.Instancia.getConn)
        ' All price calculations are fetched in one call for every listed product. Each product
        ' then takes its own share before it is priced.
        Dim Calculos = producto_calculo.FillListByProductoIds(Productos.Select(Function(p) p.id).ToList, ClsVariablesSesion.Instancia.getConn)
        ' "g" is the current culture's short date plus short time.
        txtFechas.Value = "Impresión: " & ClsVariablesSesion.Instancia.FechaHora.ToString("g")
        tblDatos.DataSource = Productos.Select(Function(p)
                                                   p.lstProductoCalculo = Calculos.FindAll(Function(c) c.producto_id = p.id)
                                                   ' Rows are sorted by rubro name, then by product
                                                   ' name.
                                                   Return New With {.Rubro = p.Rubro.descripcion, .Codigo = p.cod_bar, .Producto = p.descripcion, .Marca = p.MarKa.descripcion,
                                                                    .Precio = p.ObtenerPrecioVta(p.lstProductoCalculo, False, 0, 0), .PrecioMayorista = p.ObtenerPrecioMayorista(p.lstProductoCalculo, True, 0)}
                                               End Function).OrderBy(Function(f) f.Rubro).ThenBy(Function(f) f.Producto).ToList
    End Sub

End Class
