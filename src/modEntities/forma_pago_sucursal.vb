Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A branch where a payment form is offered.</summary>
    Public Class forma_pago_sucursal
        Inherits EntidadBase

        Public Property id As Integer
        Public Property forma_pago_id As Integer
        Public Property sucursal_id As Integer

        Public Function Insert(ByVal Conn As MySqlConnection, Optional ByVal Trn As MySqlTransaction = Nothing) As Integer
            ' The value Ejecutar returns for the INSERT goes through CInt and becomes this row's
            ' id, so id only holds a key after Insert. @p0 and @p1 take forma_pago_id and
            ' sucursal_id in argument order.
            id = CInt(Ejecutar(Conn, "INSERT INTO forma_pago_sucursal (forma_pago_id, sucursal_id) VALUES (@p0, @p1)", forma_pago_id, sucursal_id))
            Return id
        End Function

    End Class

End Namespace
