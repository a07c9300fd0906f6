Imports modEntities

''' <summary>Resumen de Composturas: the work orders that the session's branch took in the period, counted by their state, with those under warranty and the price of their jobs.</summary>
Public Class rptResumenComposturas
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Resumen de Composturas")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date)
        Dim Conn = ClsVariablesSesion.Instancia.getConn
        txtFechas.Value = Periodo(desde, hasta)
        Dim Ordenes = Consultar(Of orden)(Conn, "SELECT o.* FROM orden o WHERE o.sucursal_id = @p0 AND o.fecha_hora >= @p1 AND o.fecha_hora < @p2 ORDER BY o.id",
                                          ClsVariablesSesion.Instancia.Sucursal.id, desde.Date, hasta.Date.AddDays(1))
        tblDatos.DataSource = (From o In Ordenes Group o By Estado = o.v_Estado Into g = Group Order By Estado
                               Select New With {.Estado = Estado, .Ordenes = g.Count, .Garantia = g.Count(Function(o) o.garantia),
                                                .Trabajos = g.Sum(Function(o) o.lst_OrdenTrabajo.Sum(Function(t) t.precio))}).ToList
    End Sub

End Class
