Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>The quantity of a lot (nro_lote, vencimiento) of a product in a deposit (table producto_lote).</summary>
    Public Class producto_lote
        Inherits EntidadBase

        Public Property id As Integer
        Public Property producto_id As Integer
        Public Property deposito_id As Integer
        Public Property nro_lote As String = ""
        Public Property vencimiento As Date
        Public Property cantidad As Decimal

        Private _Producto As producto
        Public ReadOnly Property Producto As producto
            Get
                Return Referencia(_Producto, "producto", producto_id)
            End Get
        End Property

        ''' <summary>The lots of the products in the deposits, by expiry; only those with stock when ConStock, and only those not expired at Fecha.</summary>
        Public Shared Function FillListByProdDepositos(ByVal ProductoIds As List(Of Integer), ByVal DepositoIds As List(Of Integer), ByVal Conn As MySqlConnection, ByVal ConStock As Boolean, ByVal Fecha As Date) As List(Of producto_lote)
            Return Consultar(Of producto_lote)(Conn, "SELECT * FROM producto_lote WHERE producto_id IN (@p0) AND deposito_id IN (@p1) AND (cantidad > 0 OR NOT @p2) AND vencimiento >= @p3 ORDER BY producto_id, vencimiento, id",
                ProductoIds, DepositoIds, ConStock, Fecha.Date)
        End Function

    End Class

End Namespace
