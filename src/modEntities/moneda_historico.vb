Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A currency's rate as saved by a user.</summary>
    Public Class moneda_historico
        Inherits EntidadBase

        Public Property id As Integer
        Public Property moneda_id As Integer
        Public Property cotizacion As Decimal
        Public Property usuario_id As Integer
        Public Property fechahora As Date

        Public Function Insert(ByVal Conn As MySqlConnection, Optional ByVal Trn As MySqlTransaction = Nothing) As Integer
            ' Only moneda_id, cotizacion and usuario_id are written, so the fechahora property is
            ' not saved. id takes the value Ejecutar returns.
            id = CInt(Ejecutar(Conn, "INSERT INTO moneda_historico (moneda_id, cotizacion, usuario_id) VALUES (@p0, @p1, @p2)", moneda_id, cotizacion, usuario_id))
            Return id
        End Function

    End Class

End Namespace
