Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A delivery order held by a picking order (table orden_pickeo_entrega).</summary>
    Public Class orden_pickeo_entrega
        Inherits EntidadBase

        Public Property id As Integer
        Public Property orden_pickeo_id As Integer
        Public Property orden_entrega_id As Integer

        Public Shared Function FillListByOrdenPickeo(ByVal orden_pickeo_id As Integer, ByVal Conn As MySqlConnection) As List(Of orden_pickeo_entrega)
            ' Returns the link rows of one picking order in id order.
            ' orden_pickeo.vlstOrdenEntrega reaches the delivery orders themselves through this
            ' same table with a join.
            Return Consultar(Of orden_pickeo_entrega)(Conn, "SELECT * FROM orden_pickeo_entrega WHERE orden_pickeo_id = @p0 ORDER BY id", orden_pickeo_id)
        End Function

    End Class

End Namespace
