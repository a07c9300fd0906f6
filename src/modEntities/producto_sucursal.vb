Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A product's settings in one branch (table producto_sucursal): its stock limits.</summary>
    Public Class producto_sucursal
        Inherits EntidadBase

        Public Property id As Integer
        Public Property producto_id As Integer
        Public Property sucursal_id As Integer
        ''' <summary>
        ''' Branch limits, kept apart from the product's own stock_minimo and stock_maximo.
        ''' </summary>
        Public Property stock_minimo As Decimal
        Public Property stock_maximo As Decimal

        Public Shared Function FillListByProductoIds(ByVal lstProductoIds As List(Of Integer), ByRef _Conexion As MySqlConnection) As List(Of producto_sucursal)
            ' Returns one row per product and branch found, for every branch.
            Return Consultar(Of producto_sucursal)(_Conexion, "SELECT * FROM producto_sucursal WHERE producto_id IN (@p0)", lstProductoIds)
        End Function

    End Class

End Namespace
