Namespace Global.modEntities

    ''' <summary>The quantity of a product in a deposit (view yg_productos_en_stock).</summary>
    Public Class yg_productos_en_stock
        Inherits EntidadBase

        Public Property producto_id As Integer
        Public Property deposito_id As Integer
        Public Property cantidad As Decimal

        ''' <summary>The stock of the products in the deposits, where it reaches CantStock.</summary>
        Public Shared Function FillListByProductosDepositos(ByVal ProductoIds As List(Of Integer), ByVal DepositoIds As List(Of Integer), ByVal CantStock As Integer) As List(Of yg_productos_en_stock)
            Return Consultar(Of yg_productos_en_stock)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM yg_productos_en_stock WHERE producto_id IN (@p0) AND deposito_id IN (@p1) AND cantidad >= @p2 ORDER BY producto_id, deposito_id", ProductoIds, DepositoIds, CantStock)
        End Function

    End Class

End Namespace
