Namespace Global.modEntities

    ''' <summary>A picking order (table orden_pickeo): the products to gather for the delivery orders it holds (orden_pickeo_entrega).</summary>
    Public Class orden_pickeo
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nro_orden As String = ""
        Public Property fechahora As Date

        Private _lstOrdenPickeoLinea As List(Of orden_pickeo_linea)
        Public ReadOnly Property lstOrdenPickeoLinea As List(Of orden_pickeo_linea)
            Get
                ' The lines come through Hijos by orden_pickeo_id; each line holds a product and
                ' the quantity to gather.
                Return Hijos(_lstOrdenPickeoLinea, "orden_pickeo_linea", "orden_pickeo_id", id)
            End Get
        End Property

        ''' <summary>
        ''' Filled on the first read and kept for the life of the object, so delivery orders linked
        ''' after that read do not show up.
        ''' </summary>
        Private _vlstOrdenEntrega As List(Of orden_entrega)
        Public ReadOnly Property vlstOrdenEntrega As List(Of orden_entrega)
            Get
                ' Delivery orders are reached through the orden_pickeo_entrega link rows, on the
                ' session's connection rather than one passed in. The join gives one row per link,
                ' so an order linked twice appears twice.
                If _vlstOrdenEntrega Is Nothing Then _vlstOrdenEntrega = Consultar(Of orden_entrega)(ClsVariablesSesion.Instancia.getConn,
                    "SELECT o.* FROM orden_entrega o JOIN orden_pickeo_entrega ope ON ope.orden_entrega_id = o.id WHERE ope.orden_pickeo_id = @p0 ORDER BY o.id", id)
                Return _vlstOrdenEntrega
            End Get
        End Property

    End Class

End Namespace
