Imports modEntities

''' <summary>Informe de Productos prestados por composturas: the products lent (PRODUCTO_PRESTAMO) to the clients of the work orders of a branch, with the state of each order.</summary>
Public Class rptProductosPrestados
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Informe de Productos prestados por composturas")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal sucursal_id As Integer)
        Dim Conn = ClsVariablesSesion.Instancia.getConn
        Dim Prestados = Consultar(Of orden_producto_stk)(Conn, "SELECT s.* FROM orden_producto_stk s JOIN orden o ON o.id = s.orden_id WHERE s.tipo = 'PRODUCTO_PRESTAMO' AND o.sucursal_id = @p0 ORDER BY o.fecha_hora, s.id", sucursal_id)
        Dim Ordenes = orden.FillListByIds(Prestados.Select(Function(p) p.orden_id).Distinct.ToList, Conn)
        tblDatos.DataSource = (From p In Prestados Join o In Ordenes On p.orden_id Equals o.id
                               Select New With {.Orden = o.numero, .Fecha = o.fecha_hora, .Cliente = o.v_ClienteAyN, .Producto = p.vProductoDescripcion, .Estado = o.v_Estado}).ToList
    End Sub

End Class
