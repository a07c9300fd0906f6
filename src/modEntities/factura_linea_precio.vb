Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A price component of an invoice line (table factura_linea_precio), such as a cost or a commission base.</summary>
    Public Class factura_linea_precio
        Inherits EntidadBase

        Public Property id As Integer
        Public Property factura_linea_id As Integer
        Public Property tipo As String = ""
        Public Property importe As Decimal

        Public Shared Function FillListByFacturaLineaIDS(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of factura_linea_precio)
            Return Consultar(Of factura_linea_precio)(Conn, "SELECT * FROM factura_linea_precio WHERE factura_linea_id IN (@p0) ORDER BY id", ids)
        End Function

        ''' <summary>The rows that match Filtro, SQL on the alias i, in the order Orden (empty: none).</summary>
        Public Shared Function FillList(ByVal Conn As MySqlConnection, ByVal Filtro As String, ByVal Orden As String) As List(Of factura_linea_precio)
            Return Consultar(Of factura_linea_precio)(Conn, "SELECT i.* FROM factura_linea_precio i" & If(Filtro <> "", " WHERE " & Filtro, "") & If(Orden <> "", " ORDER BY " & Orden, ""))
        End Function

    End Class

End Namespace
