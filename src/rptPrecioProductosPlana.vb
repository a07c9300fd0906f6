Imports modEntities

''' <summary>Precio de productos, plain: one row a product (code, description, retail price), in code order, without grouping.</summary>
Public Class rptPrecioProductosPlana
    Inherits RptListado

    ''' <summary>
    ''' Replaces the shared session with the one passed in, so later Instancia reads in CargarDatos
    ''' use it.
    ''' </summary>
    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Precio de productos")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos()
        ' Products are loaded ordered by p.cod_bar, and that order is the row order of the table.
        Dim Productos = producto.FillListByFilter(ClsVariablesSesion.Instancia.getConn, orden:="p.cod_bar")
        Dim Calculos = producto_calculo.FillListByProductoIds(Productos.Select(Function(p) p.id).ToList, ClsVariablesSesion.Instancia.getConn)
        txtFechas.Value = "Impresión: " & ClsVariablesSesion.Instancia.FechaHora.ToString("g")
        ' Each product's price is computed from only its own calculation rows, matched on
        ' producto_id.
        tblDatos.DataSource = Productos.Select(Function(p) New With {.Codigo = p.cod_bar, .Producto = p.descripcion,
                                                                     .Precio = p.ObtenerPrecioVta(Calculos.FindAll(Function(c) c.producto_id = p.id), False, 0, 0)}).ToList
    End Sub

End Class
